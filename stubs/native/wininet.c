/* Stand-in for wininet.dll (Windows Internet API), built as libwininet.so beside the program.
 * Replaces InternetGetConnectedState (002_mlwebcrawl InetGet.cs), InternetOpenA and
 * InternetCloseHandle (modIntnetDownload.vb). Connected means: http_proxy names a proxy, or
 * /proc/net/route holds a default route that is up. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <pthread.h>

#define INTERNET_CONNECTION_LAN 0x02
#define INTERNET_CONNECTION_PROXY 0x04
#define MAX_HANDLES 256

static int has_default_route(void) {
    FILE *f = fopen("/proc/net/route", "r");
    char line[256], iface[64];
    unsigned long dest, gw, flags;
    int found = 0;
    if (!f) return 0;
    if (!fgets(line, sizeof line, f)) { fclose(f); return 0; } /* header */
    while (!found && fgets(line, sizeof line, f))
        if (sscanf(line, "%63s %lx %lx %lx", iface, &dest, &gw, &flags) == 4 && dest == 0 && (flags & 1))
            found = 1;
    fclose(f);
    return found;
}

/* BOOL InternetGetConnectedState(LPDWORD lpdwFlags, DWORD dwReserved) */
int InternetGetConnectedState(int *flags, int reserved) {
    const char *proxy = getenv("http_proxy");
    int f = 0;
    (void)reserved;
    if (proxy && *proxy) f |= INTERNET_CONNECTION_PROXY;
    if (has_default_route()) f |= INTERNET_CONNECTION_LAN;
    if (flags) *flags = f;
    return f != 0;
}

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static char open_handles[MAX_HANDLES];

/* HINTERNET InternetOpenA(agent, accessType, proxy, proxyBypass, flags): a small handle number, 0 when none is free */
int InternetOpenA(const char *agent, int access, const char *proxy, const char *bypass, int flags) {
    int h = 0, i;
    (void)agent; (void)access; (void)proxy; (void)bypass; (void)flags;
    pthread_mutex_lock(&lock);
    for (i = 1; i < MAX_HANDLES && !h; i++)
        if (!open_handles[i]) { open_handles[i] = 1; h = i; }
    pthread_mutex_unlock(&lock);
    return h;
}

/* BOOL InternetCloseHandle(HINTERNET): TRUE when the handle was open */
short InternetCloseHandle(int h) {
    short ok = 0;
    pthread_mutex_lock(&lock);
    if (h > 0 && h < MAX_HANDLES && open_handles[h]) { open_handles[h] = 0; ok = 1; }
    pthread_mutex_unlock(&lock);
    return ok;
}
