/*
 * Robot stand-in: plays the walking robot on a pseudo-terminal, in place of the real device.
 *
 *   robot PATH [BATTERY [DISTANCE]]
 *
 * Links the terminal at PATH (for instance /dev/ttyUSB0, or COM3 in the program's working folder),
 * prints every line it receives as it comes, and answers each line with "&&A", then
 * "&&B <BATTERY>%" for "B" and "&&D <DISTANCE>%" for "D", then "&&F", each ending in CR LF.
 * BATTERY and DISTANCE are its own settings, 87 and 42 unless given.
 */
#define _GNU_SOURCE
#include <fcntl.h>
#include <signal.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <termios.h>
#include <unistd.h>

static const char *link_path;

static void stop(int sig)
{
    (void)sig;
    unlink(link_path);
    _exit(0);
}

static void say(int fd, const char *text)
{
    char line[64];
    int n = snprintf(line, sizeof line, "%s\r\n", text);
    if (write(fd, line, n) != n)
        perror("robot: write");
}

static void answer(int fd, const char *line, const char *battery, const char *distance)
{
    char report[48];
    say(fd, "&&A");
    if (strcmp(line, "B") == 0) {
        snprintf(report, sizeof report, "&&B %s%%", battery);
        say(fd, report);
    } else if (strcmp(line, "D") == 0) {
        snprintf(report, sizeof report, "&&D %s%%", distance);
        say(fd, report);
    }
    say(fd, "&&F");
}

int main(int argc, char **argv)
{
    if (argc < 2) {
        fprintf(stderr, "usage: %s PATH [BATTERY [DISTANCE]]\n", argv[0]);
        return 2;
    }
    link_path = argv[1];
    const char *battery = argc > 2 ? argv[2] : "87";
    const char *distance = argc > 3 ? argv[3] : "42";

    int master = posix_openpt(O_RDWR | O_NOCTTY);
    if (master < 0 || grantpt(master) < 0 || unlockpt(master) < 0) {
        perror("robot: pseudo-terminal");
        return 1;
    }
    const char *slave_name = ptsname(master);
    /* Holding the terminal open keeps it readable while the program has the port closed. */
    int slave = open(slave_name, O_RDWR | O_NOCTTY);
    struct termios tio;
    if (slave < 0 || tcgetattr(slave, &tio) < 0) {
        perror("robot: terminal");
        return 1;
    }
    cfmakeraw(&tio);
    tcsetattr(slave, TCSANOW, &tio);

    unlink(link_path);
    if (symlink(slave_name, link_path) < 0) {
        perror("robot: link");
        return 1;
    }
    signal(SIGINT, stop);
    signal(SIGTERM, stop);
    signal(SIGHUP, stop);

    char line[256];
    size_t len = 0;
    char buf[256];
    ssize_t got;
    while ((got = read(master, buf, sizeof buf)) > 0) {
        for (ssize_t i = 0; i < got; i++) {
            char c = buf[i];
            if (c == '\r')
                continue;
            if (c != '\n') {
                if (len < sizeof line - 1)
                    line[len++] = c;
                continue;
            }
            line[len] = '\0';
            len = 0;
            printf("%s\n", line);
            fflush(stdout);
            answer(master, line, battery, distance);
        }
    }
    unlink(link_path);
    return 0;
}
