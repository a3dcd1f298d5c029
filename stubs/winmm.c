/*
 * Stand-in for mciSendString from Windows' winmm.dll (the sound device), which Find the Icon
 * calls to open, play, stop and close its music. Built as libwinmm.so; Mono finds it for
 * Declare ... Lib "winmm.dll" through LD_LIBRARY_PATH. It takes every command, plays nothing
 * and returns 0, success.
 */
int mciSendString(const char *command, char *return_string, int return_length, void *callback)
{
    (void)command;
    (void)return_string;
    (void)return_length;
    (void)callback;
    return 0;
}
