' Program entry runs MyOnEventUser once, then End stops the whole process.
Imports System.Windows.Forms

Module WinMain
    Public MYUSER As New UserDefault.cUserDefault
    Public MyDeviceLost As Boolean
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment.
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        MyOnEventUser()
        End
    End Sub

    Public Sub MyOnEventUser()
    End Sub

End Module
