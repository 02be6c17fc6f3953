' STAND-IN: a plain web browser, for a machine that has none. The Administrador de DTE's QR column
' hands the DTE's public consultation URL to the desktop's opener, xdg-open (Debian's xdg-utils);
' with no desktop session xdg-open runs $BROWSER with the URL, and ./start points BROWSER at this
' program ("mono .../Navegador.exe"). It shows nothing and fetches nothing: it appends each URL it
' is handed, one a line, to navegador.txt in its working folder (the program's, run/ under ./start)
' and exits with 0, so that xdg-open reports success.
Module Navegador
    Sub Main(args As String())
        File.AppendAllLines("navegador.txt", args)
    End Sub
End Module
