' Stands in for Windows' calculator calc.exe, which the program starts by name: it starts Debian's
' xcalc (package x11-apps).
Module calc
    Sub Main()
        Process.Start("xcalc")
    End Sub
End Module
