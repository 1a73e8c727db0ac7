' Main calls a helper that blocks on a modal message box, then halts the process.
Imports System
Imports Microsoft.VisualBasic

Module mWinMain

    <STAThread>
    Sub Main()
     Call MYMAIN()
     End
 End Sub
 Private Sub MYMAIN()
   MsgBox("End of programm ... ", _
           MsgBoxStyle.Information, _
           "Programm-Meldung")
 End Sub
End Module
