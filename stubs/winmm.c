/* Stand-in for Windows' winmm.dll and the keyboard behind it, for running RD2000 under Mono.
   Built with gcc into libwinmm.so beside RD2000.exe; Mono loads it for "winmm.dll".
   It offers one MIDI output device and writes each message it is sent as one line of hex
   bytes to the file named by MIDI_OUT_LOG, or to standard output when that is unset. */
#include <stdio.h>
#include <stdlib.h>
#include <stdint.h>
#include <string.h>

typedef struct {
    unsigned short wMid, wPid;
    unsigned int vDriverVersion;
    char szPname[32];
    unsigned short wTechnology, wVoices, wNotes, wChannelMask;
    unsigned int dwSupport;
} MIDIOUTCAPSA;

typedef struct {
    unsigned char *lpData;
    unsigned int dwBufferLength, dwBytesRecorded;
    uintptr_t dwUser;
    unsigned int dwFlags;
} MIDIHDR;

#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALHANDLE 5
static int is_open;

unsigned int midiOutGetNumDevs(void) { return 1; }

unsigned int midiOutGetDevCapsA(uintptr_t id, MIDIOUTCAPSA *caps, unsigned int size)
{
    if (id != 0) return MMSYSERR_BADDEVICEID;
    memset(caps, 0, size);
    strcpy(caps->szPname, "RD-2000 (stand-in)");
    return 0;
}

unsigned int midiOutOpen(void **handle, unsigned int id, uintptr_t cb, uintptr_t inst, unsigned int flags)
{
    if (id != 0) return MMSYSERR_BADDEVICEID;
    is_open = 1;
    *handle = &is_open;
    return 0;
}

unsigned int midiOutPrepareHeader(void *h, MIDIHDR *hdr, unsigned int size)
{
    if (h != &is_open || !is_open) return MMSYSERR_INVALHANDLE;
    hdr->dwFlags |= 2; /* MHDR_PREPARED */
    return 0;
}

unsigned int midiOutLongMsg(void *h, MIDIHDR *hdr, unsigned int size)
{
    if (h != &is_open || !is_open) return MMSYSERR_INVALHANDLE;
    const char *path = getenv("MIDI_OUT_LOG");
    FILE *out = path ? fopen(path, "a") : stdout;
    if (!out) return 1;
    for (unsigned int i = 0; i < hdr->dwBufferLength; i++)
        fprintf(out, i ? " %02X" : "%02X", hdr->lpData[i]);
    fputc('\n', out);
    if (path) fclose(out); else fflush(out);
    hdr->dwFlags |= 1; /* MHDR_DONE */
    return 0;
}

unsigned int midiOutUnprepareHeader(void *h, MIDIHDR *hdr, unsigned int size)
{
    if (h != &is_open || !is_open) return MMSYSERR_INVALHANDLE;
    hdr->dwFlags &= ~2u;
    return 0;
}

unsigned int midiOutClose(void *h)
{
    if (h != &is_open || !is_open) return MMSYSERR_INVALHANDLE;
    is_open = 0;
    return 0;
}
