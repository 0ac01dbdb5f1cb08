/* Stand-in for urlmon.dll, built as liburlmon.so beside the program. Replaces URLDownloadToFileA
 * (modIntnetDownload.vb): fetches the URL with libcurl, which goes through the proxy named in
 * http_proxy, into the file (backslashes in the path become slashes). 0 (S_OK) on success,
 * an HRESULT otherwise; on failure no file is left behind. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <curl/curl.h>

#define S_OK 0
#define E_OUTOFMEMORY ((int)0x8007000E)
#define E_INVALIDARG ((int)0x80070057)
#define INET_E_CANNOT_CONNECT ((int)0x800C0004)
#define INET_E_RESOURCE_NOT_FOUND ((int)0x800C0005)
#define INET_E_DOWNLOAD_FAILURE ((int)0x800C0008)
#define STG_E_ACCESSDENIED ((int)0x80030005)

int URLDownloadToFileA(int caller, const char *url, const char *file, int reserved, int callback) {
    char *path, *tmp, *p;
    FILE *out;
    CURL *c;
    CURLcode rc;
    long status = 0;
    int hr = S_OK;
    (void)caller; (void)reserved; (void)callback;
    if (!url || !*url || !file || !*file) return E_INVALIDARG;
    path = strdup(file);
    tmp = malloc(strlen(file) + 6);
    if (!path || !tmp) { free(path); free(tmp); return E_OUTOFMEMORY; }
    for (p = path; *p; p++) if (*p == '\\') *p = '/';
    sprintf(tmp, "%s.part", path);
    out = fopen(tmp, "wb");
    if (!out) { free(path); free(tmp); return STG_E_ACCESSDENIED; }
    c = curl_easy_init();
    if (!c) hr = E_OUTOFMEMORY;
    else {
        curl_easy_setopt(c, CURLOPT_URL, url);
        curl_easy_setopt(c, CURLOPT_WRITEDATA, out);
        curl_easy_setopt(c, CURLOPT_FOLLOWLOCATION, 1L);
        curl_easy_setopt(c, CURLOPT_CONNECTTIMEOUT, 20L);
        curl_easy_setopt(c, CURLOPT_TIMEOUT, 120L);
        rc = curl_easy_perform(c);
        curl_easy_getinfo(c, CURLINFO_RESPONSE_CODE, &status);
        if (rc == CURLE_COULDNT_CONNECT || rc == CURLE_COULDNT_RESOLVE_HOST || rc == CURLE_COULDNT_RESOLVE_PROXY)
            hr = INET_E_CANNOT_CONNECT;
        else if (rc != CURLE_OK) hr = INET_E_DOWNLOAD_FAILURE;
        else if (status >= 400) hr = INET_E_RESOURCE_NOT_FOUND;
        curl_easy_cleanup(c);
    }
    if (fclose(out) != 0 && hr == S_OK) hr = INET_E_DOWNLOAD_FAILURE;
    if (hr == S_OK && rename(tmp, path) != 0) hr = STG_E_ACCESSDENIED;
    if (hr != S_OK) remove(tmp);
    free(path); free(tmp);
    return hr;
}
