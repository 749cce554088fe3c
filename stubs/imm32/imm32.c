/* imm32 stand-in for Mono on Linux: the four imm32.dll functions that 取引先マスター's Imecomp calls,
 * as an IME that is closed and composes nothing (no input context, no composition string), so the
 * code's WM_CHAR path reports the typed characters. Built to libimm32.so by src/VisualBasic.vbproj;
 * the program's config maps imm32.dll to it. */
int ImmGetContext(int hWnd) { return 0; }
int ImmGetCompositionStringA(int hIMC, int dw, unsigned char *lpBuf, int dwLen) { return 0; }
int ImmReleaseContext(int hWnd, int hIMC) { return 1; }
int ImmGetOpenStatus(int hIMC) { return 0; }
