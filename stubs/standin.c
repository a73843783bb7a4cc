/* Stand-in for the Windows programs that the code starts and then looks for by process name
 * (notepad, eudcedit): Process.GetProcessesByName("notepad") finds it because stubs/env builds it
 * into stubs/bin/tools under each of those names (Mono names a process after its program file,
 * without ".exe"). It records its start, one line "name args", in $STUB_LOG (default
 * /tmp/stubs-started.log), as stubs/tools/standin does, and runs until it is closed (a signal)
 * or the program that started it ends. It shows no window. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <fcntl.h>
#include <unistd.h>

int main(int argc, char **argv)
{
    const char *name = strrchr(argv[0], '/') ? strrchr(argv[0], '/') + 1 : argv[0];
    const char *log = getenv("STUB_LOG");
    FILE *f = fopen(log && *log ? log : "/tmp/stubs-started.log", "a");
    if (f) {
        fputs(name, f);
        fputc(' ', f);
        for (int i = 1; i < argc; i++) fprintf(f, i > 1 ? " %s" : "%s", argv[i]);
        fputc('\n', f);
        fclose(f);
    }
    /* Leave the starter's output pipes, so that nobody waits on them for this program. */
    int null = open("/dev/null", O_RDWR);
    for (int fd = 0; fd < 3; fd++) dup2(null, fd);
    pid_t parent = getppid();
    while (getppid() == parent) sleep(1);
    return 0;
}
