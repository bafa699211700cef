/* Stand-in for Windows' dwmapi.dll (the glass frame), built as libdwmapi.so beside the program.
   DwmExtendFrameIntoClientArea as Form1 and Settings declare it: nothing to extend here, it returns 0 (S_OK). */
typedef struct { int cxLeftWidth, cxRightWidth, cyTopHeight, cyBottomHeight; } MARGINS;

int DwmExtendFrameIntoClientArea(void *hWnd, MARGINS *pMarInset)
{
    return 0;
}
