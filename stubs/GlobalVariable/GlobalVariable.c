/* Stands in for MultiCharts' GlobalVariable.dll (GV_SetNamedString / GV_GetNamedString): named strings
 * shared between processes. Each name is kept as one file in the folder $GV_DIR (default /tmp/GlobalVariable),
 * its file name the name's UTF-8 bytes with every byte other than a letter, digit, '-', '_' or a non-ASCII
 * byte written as %XX. A value is written to a temporary file and renamed over the old one, so a reader in
 * another process sees either the old or the new value, never half of one.
 * Build: gcc -shared -fPIC -O2 -o libGlobalVariable.so GlobalVariable.c */
#include <errno.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

static __thread char *buf;      /* the value handed back by GV_GetNamedString, valid until this thread's next call */
static __thread size_t bufSize;

static char *reserve(size_t n) {
    if (n > bufSize) {
        char *p = realloc(buf, n);
        if (!p) return NULL;
        buf = p;
        bufSize = n;
    }
    return buf;
}

/* Writes "<folder>/<encoded name>" into path and creates the folder if needed; 0 when it can't. */
static int pathOf(const char *name, char *path, size_t size) {
    const char *dir = getenv("GV_DIR");
    if (!dir || !*dir) dir = "/tmp/GlobalVariable";
    size_t n = (size_t)snprintf(path, size, "%s/", dir);
    for (char *p = path + 1; *p; p++)
        if (*p == '/') { *p = 0; mkdir(path, 0777); *p = '/'; }
    size_t start = n;
    for (const unsigned char *s = (const unsigned char *)name; *s && n + 4 < size; s++) {
        if (*s >= 0x80 || (*s >= '0' && *s <= '9') || (*s >= 'A' && *s <= 'Z') || (*s >= 'a' && *s <= 'z') || *s == '-' || *s == '_')
            path[n++] = (char)*s;
        else
            n += (size_t)sprintf(path + n, "%%%02X", *s);
    }
    path[n] = 0;
    if (n - start > 200) { /* keep the file name within the 255-byte limit: a prefix and a hash of the whole */
        unsigned long long h = 14695981039346656037ULL;
        for (const unsigned char *s = (const unsigned char *)name; *s; s++) h = (h ^ *s) * 1099511628211ULL;
        size_t cut = start + 180;
        while ((path[cut] & 0xC0) == 0x80) cut--; /* not inside a UTF-8 character */
        sprintf(path + cut, "~%016llx", h);
    }
    return n < size - 4;
}

int GV_SetNamedString(const char *name, const char *value) {
    char path[4096], tmp[4200];
    if (!name || !pathOf(name, path, sizeof path)) return 0;
    snprintf(tmp, sizeof tmp, "%.*s.gvXXXXXX", (int)(strrchr(path, '/') + 1 - path), path);
    int fd = mkstemp(tmp);
    if (fd < 0) return 0;
    size_t len = value ? strlen(value) : 0, done = 0;
    while (done < len) {
        ssize_t w = write(fd, value + done, len - done);
        if (w < 0 && errno == EINTR) continue;
        if (w <= 0) break;
        done += (size_t)w;
    }
    fchmod(fd, 0666);
    close(fd);
    if (done < len || rename(tmp, path) != 0) { unlink(tmp); return 0; }
    return 1;
}

const char *GV_GetNamedString(const char *name, const char *errorValue) {
    char path[4096];
    FILE *f = name && pathOf(name, path, sizeof path) ? fopen(path, "rb") : NULL;
    if (!f) { /* the caller's errorValue is a temporary copy, so hand back our own */
        size_t n = errorValue ? strlen(errorValue) + 1 : 1;
        if (!reserve(n)) return "";
        memcpy(buf, errorValue ? errorValue : "", n);
        return buf;
    }
    size_t len = 0, r;
    while (reserve(len + 4097) && (r = fread(buf + len, 1, 4096, f)) > 0) len += r;
    fclose(f);
    if (!buf) return "";
    buf[len < bufSize ? len : bufSize - 1] = 0;
    return buf;
}
