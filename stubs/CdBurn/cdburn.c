/* Stand-in for the Windows shell's CD burner, a device that is not to be had here. Built three times, as the
 * libraries Mono looks for when the code asks Windows for them:
 *   libole32.so    CoCreateInstance: the shell's burner (CLSID_CDBurn) with its ICDBurn interface;
 *   libshell32.so  SHGetFolderPathW(CSIDL_CDBURN_AREA): the burner's staging folder;
 *   libwinmm.so    mciSendStringA: the drive's door, through an alias opened on "E:".
 * There is one recorder drive, E:\. Its staging folder is ~/.local/share/Microsoft/Windows/Burn/Burn, as on Windows;
 * Burn writes the staged files onto the disc, the folder ~/.local/share/Microsoft/Windows/Burn/CD-plate (emptied first,
 * as a new disc), and says so; opening the door says so. */
#include <dirent.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

typedef struct { uint32_t d1; uint16_t d2, d3; uint8_t d4[8]; } GUID;
typedef struct { void **vtbl; } Brenner;

static const GUID IID_IUnknown = { 0, 0, 0, { 0xC0, 0, 0, 0, 0, 0, 0, 0x46 } };
static const GUID IID_ICDBurn = { 0x3d73a659, 0xe5d0, 0x4d42, { 0xaf, 0xc0, 0x51, 0x21, 0xba, 0x42, 0x5c, 0x8d } };
static const GUID CLSID_CDBurn = { 0xfbeb8a05, 0xbeee, 0x4442, { 0x80, 0x4e, 0x40, 0x9d, 0x6c, 0x45, 0x15, 0xe9 } };
#define S_OK 0
#define E_NOINTERFACE ((int)0x80004002)
#define REGDB_E_CLASSNOTREG ((int)0x80040154)
#define E_FAIL ((int)0x80004005)
#define STASJON "E:\\"

/* The folder under ~/.local/share/Microsoft/Windows/Burn, made when missing. */
static void mappe(char *sti, size_t lengde, const char *navn)
{
    const char *hjem = getenv("HOME");
    snprintf(sti, lengde, "%s/.local/share/Microsoft/Windows/Burn/%s", hjem ? hjem : ".", navn);
    for (char *p = sti + 1; *p; p++) {
        if (*p == '/') { *p = 0; mkdir(sti, 0755); *p = '/'; }
    }
    mkdir(sti, 0755);
}

static int QueryInterface(Brenner *b, const GUID *iid, void **ut)
{
    if (!memcmp(iid, &IID_IUnknown, sizeof(GUID)) || !memcmp(iid, &IID_ICDBurn, sizeof(GUID))) { *ut = b; return S_OK; }
    *ut = NULL;
    return E_NOINTERFACE;
}

static uint32_t AddRef(Brenner *b) { return 1; }
static uint32_t Release(Brenner *b) { return 1; }

static int GetRecorderDriveLetter(Brenner *b, uint16_t *stasjon, uint32_t antall)
{
    for (uint32_t i = 0; i < antall; i++) { stasjon[i] = i < strlen(STASJON) ? STASJON[i] : 0; }
    return S_OK;
}

static int kopier(const char *fra, const char *til)
{
    FILE *inn = fopen(fra, "rb"), *ut = fopen(til, "wb");
    char buffer[8192];
    size_t n;
    if (!inn || !ut) { if (inn) fclose(inn); if (ut) fclose(ut); return -1; }
    while ((n = fread(buffer, 1, sizeof buffer, inn)) > 0) { fwrite(buffer, 1, n, ut); }
    fclose(inn);
    return fclose(ut);
}

static int Burn(Brenner *b, void *vindu)
{
    char brenn[4096], plate[4096], fra[8192], til[8192];
    struct dirent *fil, **filer;
    struct stat info;
    int antall = 0, feil = 0;
    mappe(brenn, sizeof brenn, "Burn");
    mappe(plate, sizeof plate, "CD-plate");
    DIR *d = opendir(plate);
    while (d && (fil = readdir(d))) {
        snprintf(til, sizeof til, "%s/%s", plate, fil->d_name);
        if (!stat(til, &info) && S_ISREG(info.st_mode)) { remove(til); }
    }
    if (d) closedir(d);
    int n = scandir(brenn, &filer, NULL, alphasort);
    for (int i = 0; i < n; i++) {
        snprintf(fra, sizeof fra, "%s/%s", brenn, filer[i]->d_name);
        snprintf(til, sizeof til, "%s/%s", plate, filer[i]->d_name);
        if (!feil && !stat(fra, &info) && S_ISREG(info.st_mode)) {
            feil = kopier(fra, til);
            printf(feil ? "CD-brenner %s: kunne ikke brenne %s\n" : "CD-brenner %s: brenner %s\n", STASJON, filer[i]->d_name);
            antall += !feil;
        }
        free(filer[i]);
    }
    if (n >= 0) free(filer);
    if (!feil) printf("CD-brenner %s: %d filer brent til %s\n", STASJON, antall, plate);
    fflush(stdout);
    return feil ? E_FAIL : S_OK;
}

static int HasRecordableDrive(Brenner *b, int *harBrenner)
{
    *harBrenner = 1;
    return S_OK;
}

static void *vtabell[] = { QueryInterface, AddRef, Release, GetRecorderDriveLetter, Burn, HasRecordableDrive };
static Brenner brenner = { vtabell };

int CoCreateInstance(const GUID *clsid, void *ytre, uint32_t kontekst, const GUID *iid, void **ut)
{
    if (memcmp(clsid, &CLSID_CDBurn, sizeof(GUID))) { *ut = NULL; return REGDB_E_CLASSNOTREG; }
    return QueryInterface(&brenner, iid, ut);
}

int SHGetFolderPathW(void *vindu, int mappeId, void *token, int flagg, uint16_t *sti)
{
    char brenn[4096];
    int i = 0;
    if (mappeId != 0x3B) return E_FAIL;
    mappe(brenn, sizeof brenn, "Burn");
    /* UTF-8 to UTF-16, for the characters of the Basic Multilingual Plane. */
    for (const unsigned char *p = (const unsigned char *)brenn; *p && i < 259; i++) {
        if (*p < 0x80) { sti[i] = *p++; }
        else if ((*p & 0xE0) == 0xC0) { sti[i] = ((p[0] & 0x1F) << 6) | (p[1] & 0x3F); p += 2; }
        else { sti[i] = ((p[0] & 0x0F) << 12) | ((p[1] & 0x3F) << 6) | (p[2] & 0x3F); p += 3; }
    }
    sti[i] = 0;
    return S_OK;
}

/* The door answers through an alias opened on the recorder's drive, "E:"; another device name is refused as MCI does. */
#define MCIERR_INVALID_DEVICE_NAME 263
static char alias[64];

int mciSendStringA(const char *kommando, char *svar, uint32_t lengde, void *vindu)
{
    char enhet[64], navn[64];
    if (sscanf(kommando, "open %63s alias %63s", enhet, navn) == 2) {
        if (strcasecmp(enhet, "E:")) return MCIERR_INVALID_DEVICE_NAME;
        strcpy(alias, navn);
        return 0;
    }
    if ((sscanf(kommando, "Set %63s", navn) != 1 && sscanf(kommando, "close %63s", navn) != 1) || !alias[0] || strcmp(navn, alias))
        return MCIERR_INVALID_DEVICE_NAME;
    if (strstr(kommando, "Door Open")) { printf("CD-brenner %s: skuffen er løst ut\n", STASJON); fflush(stdout); }
    if (!strncmp(kommando, "close", 5)) alias[0] = 0;
    return 0;
}
