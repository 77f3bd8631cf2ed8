/*
 * Stand-in for Enc7480.dll, the driver of the Enc7480 card: a device's Windows DLL that cannot be
 * had here. src/Enc7480Demo.vbproj builds it with gcc into libEnc7480.so, which Mono loads for
 * "Enc7480.dll". It exports only the calls the program makes, with the widths of their declarations
 * (Short is 16-bit, Integer 32-bit), and keeps each card's 32 output bits. Settings:
 *   ENC7480_CARDS  the number of cards, read by Enc7480_Init: 1 when unset, 0 for no card;
 *   ENC7480_IN     the 32-bit input port in hex (for instance 80000005), read at each input read.
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define MAX_CARDS 16

static int cards;
static uint32_t outputs[MAX_CARDS];

int16_t Enc7480_Init(void)
{
    const char *setting = getenv("ENC7480_CARDS");
    cards = setting ? atoi(setting) : 1;
    if (cards < 0) cards = 0;
    if (cards > MAX_CARDS) cards = MAX_CARDS;
    memset(outputs, 0, sizeof outputs);
    return (int16_t)cards;
}

/* Releases the cards: until the next Enc7480_Init there is none, and every read gives 0. */
void Enc7480_Close(void)
{
    cards = 0;
}

static int in_range(int card, int bitno)
{
    return card >= 0 && card < cards && bitno >= 0 && bitno < 32;
}

int16_t Enc7480_Read_InBit(int16_t card, int16_t bitno)
{
    const char *setting = getenv("ENC7480_IN");
    if (!in_range(card, bitno) || !setting) return 0;
    return ((uint32_t)strtoul(setting, NULL, 16) >> bitno) & 1;
}

int16_t Enc7480_Read_OutBit(int16_t card, int16_t bitno)
{
    return in_range(card, bitno) ? (outputs[card] >> bitno) & 1 : 0;
}

/* Per-bit writes take no card number: bits 0-31 are card 0's, 32-63 card 1's, and so on. */
void Enc7480_Write_OutBit(int16_t bitno, int16_t off_on)
{
    int card = bitno / 32, bit = bitno % 32;
    if (!in_range(card, bit)) return;
    if (off_on) outputs[card] |= 1u << bit;
    else outputs[card] &= ~(1u << bit);
}
