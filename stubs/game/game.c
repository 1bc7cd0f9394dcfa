/* Stand-in for the game process, MCC-Win64-Shipping.exe with halo1.dll, halo2.dll and
   haloreach.dll loaded. It maps each module from a 64 MiB sparse file of that name in its
   working folder, shared, so that every write into it lands in the file and can be read back
   from disk. The pointers that the program follows lead into their own module, and the page
   at MCC-Win64-Shipping.exe+38E7C4C is backed by MCC-Win64-Shipping.mem at the same offset.
   Then it waits until it is killed. It holds no values of the game and answers nothing. */
#include <fcntl.h>
#include <stdint.h>
#include <sys/mman.h>
#include <sys/prctl.h>
#include <unistd.h>

#define MODULE_SIZE (64 << 20)

extern char __executable_start[];

/* Makes the executable's own image reach past +38E7C4C, as the game's does. */
char image[0x3900000];

static char *map(const char *name, char *at, off_t offset, size_t size)
{
    int fd = open(name, O_RDWR | O_CREAT, 0644);
    char *p;

    if (fd < 0 || ftruncate(fd, MODULE_SIZE) < 0)
        _exit(1);
    p = mmap(at, size, PROT_READ | PROT_WRITE, MAP_SHARED | (at ? MAP_FIXED : 0), fd, offset);
    if (p == MAP_FAILED)
        _exit(1);
    close(fd);
    return p;
}

int main(void)
{
    char *halo1 = map("halo1.dll", NULL, 0, MODULE_SIZE);
    char *halo2 = map("halo2.dll", NULL, 0, MODULE_SIZE);

    map("haloreach.dll", NULL, 0, MODULE_SIZE);
    *(uint64_t *)(halo1 + 0x02886470) = (uint64_t)(halo1 + 0x3000000);
    *(uint64_t *)(halo2 + 0x018172B0) = (uint64_t)(halo2 + 0x3000000);
    if (__executable_start + 0x38E8000 > image + sizeof image)
        _exit(1);
    map("MCC-Win64-Shipping.mem", __executable_start + 0x38E7000, 0x38E7000, 0x1000);
    prctl(PR_SET_PTRACER, PR_SET_PTRACER_ANY); /* lets a sibling process write /proc/PID/mem */
    for (;;)
        pause();
}
