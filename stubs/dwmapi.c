/* Stand-in for Windows' dwmapi.dll, so that TARGET's DWM calls run under Mono on Linux,
   where no Desktop Window Manager exists. Built by src/FastFolderJPG.vbproj as libdwmapi.so. */
int DwmIsCompositionEnabled(int *enabled)
{
    *enabled = 0; /* composition off, as on a desktop without DWM */
    return 0;
}

int DwmExtendFrameIntoClientArea(void *hwnd, const void *margins)
{
    return 0;
}
