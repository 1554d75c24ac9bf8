/* Stand-in for QCAP.dll, the capture card maker's native library, which cannot be had here,
 * nor can the card. It keeps the devices that QCAP_CREATE gives out and answers the five calls
 * that EXPORTS declares on them; it captures and draws nothing. Each call prints one line with
 * its arguments and its answer. Mono loads it as libQCAP.so for "QCAP.dll". */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef unsigned int UINT;

enum { QCAP_RS_SUCCESSFUL = 0, QCAP_RS_ERROR_OUT_OF_MEMORY = 2, QCAP_RS_ERROR_INVALID_DEVICE = 4 };

typedef struct DEVICE {
    UINT pDevice;
    char *pszDescription;
    UINT iChannelNum;
    UINT hPreviewWindow;
    UINT nVideoStandard;
    int bRunning;
    struct DEVICE *pNext;
} DEVICE;

static DEVICE *g_pDevices;
static UINT g_nLastDevice;

/* The link that holds the device with this handle, or the empty link at the end of the list. */
static DEVICE **find_device(UINT pDevice)
{
    DEVICE **ppLink = &g_pDevices;
    while (*ppLink && (*ppLink)->pDevice != pDevice)
        ppLink = &(*ppLink)->pNext;
    return ppLink;
}

static UINT answer(const char *pszCall, UINT pDevice, UINT nResult)
{
    printf("QCAP.dll stand-in: %s(pDevice %u) = %u\n", pszCall, pDevice, nResult);
    fflush(stdout);
    return nResult;
}

UINT QCAP_CREATE(const char *pszDescription, UINT iChannelNum, UINT hPreviewWindow,
                 UINT *pDevice, UINT bFlag1, UINT bFlag2)
{
    DEVICE *pNew = calloc(1, sizeof *pNew);
    UINT nResult = QCAP_RS_ERROR_OUT_OF_MEMORY;
    *pDevice = 0;
    if (pNew && (pNew->pszDescription = strdup(pszDescription))) {
        pNew->pDevice = *pDevice = ++g_nLastDevice;
        pNew->iChannelNum = iChannelNum;
        pNew->hPreviewWindow = hPreviewWindow;
        pNew->pNext = g_pDevices;
        g_pDevices = pNew;
        nResult = QCAP_RS_SUCCESSFUL;
    } else {
        free(pNew);
    }
    printf("QCAP.dll stand-in: QCAP_CREATE(\"%s\", channel %u, window %u, flags %u %u) gives pDevice %u = %u\n",
           pszDescription, iChannelNum, hPreviewWindow, bFlag1, bFlag2, *pDevice, nResult);
    fflush(stdout);
    return nResult;
}

UINT QCAP_SET_VIDEO_STANDARD(UINT pDevice, UINT nVideoStandard)
{
    DEVICE *pFound = *find_device(pDevice);
    UINT nResult = pFound ? QCAP_RS_SUCCESSFUL : QCAP_RS_ERROR_INVALID_DEVICE;
    if (pFound)
        pFound->nVideoStandard = nVideoStandard;
    printf("QCAP.dll stand-in: QCAP_SET_VIDEO_STANDARD(pDevice %u, standard %u) = %u\n",
           pDevice, nVideoStandard, nResult);
    fflush(stdout);
    return nResult;
}

static UINT set_running(const char *pszCall, UINT pDevice, int bRunning)
{
    DEVICE *pFound = *find_device(pDevice);
    if (!pFound)
        return answer(pszCall, pDevice, QCAP_RS_ERROR_INVALID_DEVICE);
    pFound->bRunning = bRunning;
    return answer(pszCall, pDevice, QCAP_RS_SUCCESSFUL);
}

UINT QCAP_RUN(UINT pDevice)
{
    return set_running("QCAP_RUN", pDevice, 1);
}

UINT QCAP_STOP(UINT pDevice)
{
    return set_running("QCAP_STOP", pDevice, 0);
}

UINT QCAP_DESTROY(UINT pDevice)
{
    DEVICE **ppLink = find_device(pDevice);
    DEVICE *pFound = *ppLink;
    if (!pFound)
        return answer("QCAP_DESTROY", pDevice, QCAP_RS_ERROR_INVALID_DEVICE);
    *ppLink = pFound->pNext;
    free(pFound->pszDescription);
    free(pFound);
    return answer("QCAP_DESTROY", pDevice, QCAP_RS_SUCCESSFUL);
}
