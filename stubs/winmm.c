/* Stand-in for winmm.dll, the Windows sound mixer (a device), for Mono on Linux: built as
   libwinmm.so beside the program, it holds the wave-out volume that waveOutSetVolume sets and
   gives it back from waveOutGetVolume. It changes no real sound level. */

static unsigned int volume = 0xFFFFFFFFu;

int waveOutGetVolume(int device, unsigned int *value)
{
    *value = volume;
    return 0;
}

int waveOutSetVolume(int device, unsigned int value)
{
    volume = value;
    return 0;
}
