/* Stand-in for the Windows DLL osilywys.dll: its one entry prints its arguments. */
#include <stdio.h>

void PSM_0(void *p0, unsigned int p1)
{
    printf("PSM_0(%p, %u)\n", p0, p1);
    fflush(stdout);
}
