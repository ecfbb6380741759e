/* Stand-in for Windows' user32.dll, which Mono can't load on Linux: only GetInputState, the one
 * call that mMain.Main makes. It answers 0 ("no input waiting"), so the splash loop keeps calling
 * Application.DoEvents. The build compiles it to libuser32.so beside the program. */
int GetInputState(void)
{
    return 0;
}
