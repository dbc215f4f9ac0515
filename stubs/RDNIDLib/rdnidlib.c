/*
 * Stand-in for RDNIDLib.dll, the Thai national ID card reader library that
 * src/NIDCardModule.vb declares (VB `Declare ... Lib "RDNIDLib.dll"`).
 *
 * No licence file (RDNIDLib.DLX) exists here and none is made, so OpenNIDLib
 * always answers NID_INVALID_LICENSE (-2, "Invalid License" in the form) and the
 * library never opens. Every reader and card call then answers as an unopened
 * library does: the same negative code, an empty reader list and no card data.
 * Nothing is written past a caller's buffer: the list honours its size argument,
 * card-data buffers are left untouched, and the two info calls write one short
 * NUL-terminated line (the form needs non-blank text there: it drops the last
 * character of the trimmed buffer, which is the NUL, since Mono copies a VB
 * ByVal String buffer back at its full length).
 *
 * Strings are char* (VB Declare ByVal String marshals as ANSI, UTF-8 on Mono/Linux);
 * VB Integer is int, ByRef Integer is int*.
 */
#include <string.h>

#define NID_INVALID_LICENSE (-2)
#define EXPORT __attribute__((visibility("default")))

static const char SOFTWARE_INFO[] = "RDNIDLib stand-in for Linux, no card reader support";
static const char DLX_INFO[] = "no licence file";

EXPORT int OpenNIDLib(const char *dlxPath) { (void)dlxPath; return NID_INVALID_LICENSE; }
EXPORT int CloseNIDLib(void) { return NID_INVALID_LICENSE; }

EXPORT int getReaderListRD(char *readers, int size)
{
    if (readers != NULL && size > 0)
        readers[0] = '\0';
    return NID_INVALID_LICENSE;
}

EXPORT int selectReaderRD(const char *reader) { (void)reader; return NID_INVALID_LICENSE; }
EXPORT int deselectReaderRD(int card) { (void)card; return NID_INVALID_LICENSE; }
EXPORT int isCardInsertRD(int card) { (void)card; return NID_INVALID_LICENSE; }
EXPORT int disconnectCardRD(int card) { (void)card; return NID_INVALID_LICENSE; }

EXPORT int getNIDNumberRD(int card, char *nid) { (void)card; (void)nid; return NID_INVALID_LICENSE; }

EXPORT int getNIDDataRD(int card, char *data, int size)
{
    (void)card; (void)data; (void)size;
    return NID_INVALID_LICENSE;
}

EXPORT int getNIDTextRD(int card, char *text, int size)
{
    (void)card; (void)text; (void)size;
    return NID_INVALID_LICENSE;
}

EXPORT int getNIDPhotoRD(int card, char *photo, int *size)
{
    (void)card; (void)photo;
    if (size != NULL)
        *size = 0;
    return NID_INVALID_LICENSE;
}

EXPORT int getSoftwareInfoRD(char *info)
{
    if (info == NULL)
        return NID_INVALID_LICENSE;
    memcpy(info, SOFTWARE_INFO, sizeof SOFTWARE_INFO);
    return 0;
}

EXPORT int getDLXInfoRD(char *info)
{
    if (info == NULL)
        return NID_INVALID_LICENSE;
    memcpy(info, DLX_INFO, sizeof DLX_INFO);
    return NID_INVALID_LICENSE;
}
