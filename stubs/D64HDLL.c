/*
 * Stand-in for the card's driver DLL (D64HDLL.dll), not the real driver.
 * It simulates two cards (card ID = scanned index) whose inputs are wired to their own
 * outputs through a loopback cable, and exports only the functions the two programs call.
 * A test may set D64H_CARDS to fewer cards (0 or 1); it is read on each call, so setting it
 * while a program runs takes the cards from that ID on away.
 * Build: gcc -shared -fPIC -o stubs/libD64HDLL.so stubs/D64HDLL.c
 */
#include <stdlib.h>
#include <string.h>
#include <time.h>

typedef unsigned char byte;

#define CARDS 2
#define DI_FREE_UNITS 160 /* units of 1024 bytes */
#define SUCCESS_NO_ERROR 0
#define ERROR_DEVICE_OPEN (-102)
#define ERROR_INVALID_CARD_ID (-201)
#define ERROR_INVALID_SCANNED_INDEX (-202)
#define ERROR_SAMPLE_COUNT_IS_ODD (-214)

static struct card {
    int opened;
    unsigned int port;
    /* continuous output: the pattern replayed from do_start */
    unsigned int *pattern;
    unsigned int pattern_count, iterations;
    double do_rate, do_start;
    /* continuous input in double-buffer mode */
    int di_running;
    unsigned int di_count, di_taken;
    double di_rate, di_start;
    unsigned short do_config[3], di_config[4], di_dblbuf, do_dblbuf;
} cards[CARDS];

static double now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

/* The cards present: CARDS, or fewer where a test sets D64H_CARDS. */
static int cards_present(void)
{
    const char *n = getenv("D64H_CARDS");
    return n && atoi(n) < CARDS ? atoi(n) : CARDS;
}

#define CARD(id) struct card *c; if ((id) >= cards_present()) return ERROR_INVALID_CARD_ID; c = &cards[id]

/* The output value after `step` pattern steps; once the pattern ends its last value stays. */
static unsigned int output_at(struct card *c, double step)
{
    double total = (double)c->pattern_count * c->iterations;
    if (!c->pattern)
        return c->port;
    if (step >= total)
        return c->pattern[c->pattern_count - 1];
    return c->pattern[(unsigned long long)step % c->pattern_count];
}

/* Pattern steps since the continuous output started. */
static double do_step(struct card *c)
{
    return (now() - c->do_start) * c->do_rate;
}

short d64h_scan(short *pCardNum, byte *pAvailCards)
{
    *pCardNum = cards_present();
    return SUCCESS_NO_ERROR;
}

short d64h_cardinfo_get(unsigned short ScannedIndex, byte *pCardID)
{
    if (ScannedIndex >= cards_present())
        return ERROR_INVALID_SCANNED_INDEX;
    *pCardID = (byte)ScannedIndex;
    return SUCCESS_NO_ERROR;
}

short d64h_open(byte bCardID)
{
    CARD(bCardID);
    if (c->opened)
        return ERROR_DEVICE_OPEN;
    c->opened = 1;
    return SUCCESS_NO_ERROR;
}

short d64h_do_async_clear(byte bCardID, unsigned int *pAccessCount)
{
    double step, total;
    CARD(bCardID);
    step = do_step(c);
    total = (double)c->pattern_count * c->iterations;
    *pAccessCount = c->pattern ? (unsigned int)(step < total ? step : total) : 0;
    c->port = output_at(c, step);
    free(c->pattern);
    c->pattern = NULL;
    return SUCCESS_NO_ERROR;
}

short d64h_di_async_clear(byte bCardID, unsigned int *pAccessCount)
{
    CARD(bCardID);
    *pAccessCount = c->di_running ? (unsigned int)((now() - c->di_start) * c->di_rate) : 0;
    c->di_running = 0;
    return SUCCESS_NO_ERROR;
}

short d64h_close(byte bCardID)
{
    unsigned int count;
    CARD(bCardID);
    d64h_di_async_clear(bCardID, &count);
    d64h_do_async_clear(bCardID, &count);
    c->opened = 0;
    return SUCCESS_NO_ERROR;
}

short d64h_do_writeport(byte bCardID, unsigned int dwValue)
{
    unsigned int count;
    CARD(bCardID);
    d64h_do_async_clear(bCardID, &count);
    c->port = dwValue;
    return SUCCESS_NO_ERROR;
}

short d64h_di_readport(byte bCardID, unsigned int *pValue)
{
    CARD(bCardID);
    *pValue = output_at(c, do_step(c));
    return SUCCESS_NO_ERROR;
}

short d64h_do_config(byte bCardID, unsigned short wTrigSource, unsigned short wO_REQ_Enable, unsigned short wOutTrigHigh)
{
    CARD(bCardID);
    c->do_config[0] = wTrigSource;
    c->do_config[1] = wO_REQ_Enable;
    c->do_config[2] = wOutTrigHigh;
    return SUCCESS_NO_ERROR;
}

short d64h_di_config(byte bCardID, unsigned short wTrigSource, unsigned short wExtTrigEnable, unsigned short wTrigPolarity, unsigned short wI_REQ_Polarity)
{
    CARD(bCardID);
    c->di_config[0] = wTrigSource;
    c->di_config[1] = wExtTrigEnable;
    c->di_config[2] = wTrigPolarity;
    c->di_config[3] = wI_REQ_Polarity;
    return SUCCESS_NO_ERROR;
}

short d64h_di_async_dblbuf_mode(byte bCardID, unsigned short wDblBufEnable)
{
    CARD(bCardID);
    c->di_dblbuf = wDblBufEnable;
    return SUCCESS_NO_ERROR;
}

short d64h_do_async_dblbuf_mode(byte bCardID, unsigned short wDblBufEnable)
{
    CARD(bCardID);
    c->do_dblbuf = wDblBufEnable;
    return SUCCESS_NO_ERROR;
}

short d64h_di_available_memory(byte bCardID, unsigned int *pMemSize)
{
    if (bCardID >= cards_present())
        return ERROR_INVALID_CARD_ID;
    *pMemSize = DI_FREE_UNITS;
    return SUCCESS_NO_ERROR;
}

short d64h_conti_writeport(byte bCardID, unsigned int *pBuffer, unsigned int dwSampleCount, unsigned short wIterations, double fSampleRate, unsigned short wSyncMode)
{
    unsigned int count;
    CARD(bCardID);
    d64h_do_async_clear(bCardID, &count);
    c->pattern = malloc(dwSampleCount * sizeof *pBuffer);
    memcpy(c->pattern, pBuffer, dwSampleCount * sizeof *pBuffer);
    c->pattern_count = dwSampleCount;
    c->iterations = wIterations;
    c->do_rate = fSampleRate;
    c->do_start = now();
    return SUCCESS_NO_ERROR;
}

short d64h_conti_readport(byte bCardID, unsigned int *pBuffer, unsigned int dwSampleCount, double fSampleRate, unsigned short wSyncMode)
{
    CARD(bCardID);
    if (dwSampleCount % 2)
        return ERROR_SAMPLE_COUNT_IS_ODD;
    c->di_running = 1;
    c->di_count = dwSampleCount;
    c->di_taken = 0;
    c->di_rate = fSampleRate;
    c->di_start = now();
    return SUCCESS_NO_ERROR;
}

short d64h_di_async_dblbuf_halfready(byte bCardID, byte *pHalfReady, short *pBufIndex)
{
    CARD(bCardID);
    *pHalfReady = c->di_running && (now() - c->di_start) * c->di_rate >= (c->di_taken + 1.0) * (c->di_count / 2);
    return SUCCESS_NO_ERROR;
}

/* Input sample k is the output at time k / DI rate: pattern step k x DO rate / DI rate. */
short d64h_di_async_dblbuf_transfer(byte bCardID, unsigned int *pBuffer)
{
    unsigned int j, half;
    CARD(bCardID);
    half = c->di_count / 2;
    for (j = 0; j < half; j++)
        pBuffer[j] = output_at(c, ((double)c->di_taken * half + j) * c->do_rate / c->di_rate);
    c->di_taken++;
    return SUCCESS_NO_ERROR;
}
