''' <summary>
''' The child process of the Exit test: shows Form1 and clicks Exit. The process ends with
''' code 0 only when Exit ends it; otherwise Main returns 1.
''' </summary>
Module Program

    <STAThread>
    Function Main() As Integer
        Dim window As New Form1()
        window.Show()
        CType(window.Controls("BtnExit"), Button).PerformClick()
        Return 1
    End Function

End Module
