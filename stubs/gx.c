/*
 * Stand-in for the Windows CE game library gx.dll, so that the launcher can run under Mono on
 * Linux. There are no hardware buttons to take from the shell here, so opening and closing the
 * button input always succeed. The real exports carry C++ decorated names; src/App.config maps
 * them onto these plain ones.
 */
int GXOpenInput(void)
{
    return 1;
}

int GXCloseInput(void)
{
    return 1;
}
