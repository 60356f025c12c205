/* 代替（スタブ）: Mono にない Windows の user32.dll の代わり。
   呼ばれる関数だけを持ち、何もせずに返る（システムメニューもボタンの盾アイコンもない）。
   app.config の dllmap で USER32.DLL をこの libuser32.so に向ける。 */
void *GetSystemMenu(void *hWnd, int bRevert) { return hWnd; }
int RemoveMenu(void *hMenu, int nPosition, int wFlags) { return 1; }
long SendMessage(void *hWnd, int wMsg, long wParam, long lParam) { return 0; }
