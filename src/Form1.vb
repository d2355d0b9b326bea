''' <summary>
''' Each picture click runs bcdedit through the shared Process1 component to set the default entry's
''' bootmenupolicy to legacy or standard, then waits and reports the result from the exit code.
''' </summary>
Public Class Form1
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Arguments are overwritten before each Start because both handlers reuse Process1.
        Process1.StartInfo.Arguments = " /c bcdedit /set {default} bootmenupolicy legacy"
        Process1.Start() 'Calling needed process
        ' Blocks the form until bcdedit finishes, so ExitCode is valid.
        Process1.WaitForExit()
        If Process1.ExitCode = 0 Then
            MsgBox("Legacy boot loader applied as default", MsgBoxStyle.Information, "Success")
        Else
            MsgBox("Legacy boot loader could not be applied as default", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Process1.StartInfo.Arguments = " /c bcdedit /set {default} bootmenupolicy standard"
        Process1.Start() 'Calling needed process
        Process1.WaitForExit()
        ' Only exit code zero counts as success.
        If Process1.ExitCode = 0 Then
            MsgBox("Metro boot loader applied as default", MsgBoxStyle.Information, "Success")
        Else
            MsgBox("Metro boot loader could not be applied as default", MsgBoxStyle.Critical, "Error")
        End If
    End Sub
End Class
