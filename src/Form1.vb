Imports System.Drawing.Imaging
Imports System.IO
Public Class Form1

    ''' <summary>
    ''' Each line of ApplicationPaths.txt becomes one item, blank lines included. The combo box is
    ''' Sorted, so items appear alphabetically rather than in file order.
    ''' </summary>
    Public Sub BtnLoadApplicationPathsList_Click(sender As Object, e As EventArgs) Handles BtnLoadApplicationPathsList.Click


        ' Using a text file, automatically load the executable file list without hard coding within the form itself.

        Try

            ' This is the folder of the running program, so the list file is always looked up
            ' beside the executable, whatever the current directory is.
            Dim ProgramFolder As String = My.Application.Info.DirectoryPath

            ' First remove anything thhat maybe present
            CboApplicationPathsList.Items.Clear()

            'Add all the lines of text file to the ComboBox
            CboApplicationPathsList.Items.AddRange(System.IO.File.ReadAllLines(ProgramFolder & "\ApplicationPaths.txt"))

        Catch

            ' Handle the exception / file not found in this case
            MsgBox("I/O failed - there has been a file access issue. Are you running from USB? has this been disconnected? or have any of the filenames or sub folders been moved, renamed or deleted?", MsgBoxStyle.Exclamation, "The Teacher's Toolkit - I/O Error Prevented Path-File Execution")

        End Try


    End Sub

    Private Sub BtnGo_Click(sender As Object, e As EventArgs) Handles BtnGo.Click


        ' With nothing selected, or a path that cannot be started, the call throws and the message
        ' below is shown instead.
        Try


            'Call the proces then start it
            System.Diagnostics.Process.Start(CboApplicationPathsList.SelectedItem)

        Catch

            MsgBox("You must choose an existing application." & vbNewLine & vbNewLine &
                   "If you are sure that the application exists on your system" & vbNewLine &
                   "please check your file path spelling as I can't find it!", MsgBoxStyle.Exclamation, "Error - Application Not Found Or Not Selected")

        End Try

    End Sub

    Private Sub CboApplicationPathsList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboApplicationPathsList.SelectedIndexChanged

        ' Get executable file icon and only name 
        Dim exeName = Path.GetFileNameWithoutExtension(CboApplicationPathsList.Text)


        Try

            'As this is based on a selected file, if the name is found the icon will be loaded
            LblEXEName.Text = UCase(exeName)
            ' The unqualified Icon is the form's own Icon property, so choosing a program also
            ' replaces the form's title bar icon with that program's icon.
            Dim OldIcon = Icon, OldImage = PicEXEIcon.Image
            Icon = System.Drawing.Icon.ExtractAssociatedIcon(CboApplicationPathsList.Text)
            PicEXEIcon.Image = Icon.ToBitmap
            ' Release the icon and image that were just replaced
            OldIcon.Dispose()
            OldImage?.Dispose()
            ToolTip1.SetToolTip(CboApplicationPathsList, LblEXEName.Text)

        Catch

            MsgBox("Executable / Application not found." & vbNewLine & vbNewLine &
                    "If you are sure that the application exists on your system" & vbNewLine &
                    "please check your file path spelling as I can't find it" & vbNewLine &
                    "to load its icon." & vbNewLine & vbNewLine &
                    "(The first thing to check would be the EXE name)", MsgBoxStyle.Exclamation, "Error - Application Not Found Or Not Selected")


        End Try

    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click

        End '<---- End program

    End Sub

End Class
