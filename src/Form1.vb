Public Class Form1


    Private Sub Form1_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'delet file
        If IO.File.Exists(Application.StartupPath & "\" & "sys.mht") Then
            SetAttr(Application.StartupPath & "\" & "sys.mht", FileAttribute.Normal)
            Kill(Application.StartupPath & "\" & "sys.mht")
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Later steps still run if an earlier one fails.
        On Error Resume Next
        ' A sys.mht left hidden by an earlier run can't be overwritten until it is made normal.
        SetAttr(Application.StartupPath & "\" & "sys.mht", FileAttribute.Normal)
        IO.File.WriteAllBytes(Application.StartupPath & "\" & "sys.mht", My.Resources._4)
        SetAttr(Application.StartupPath & "\" & "sys.mht", FileAttribute.System Or FileAttribute.Hidden)
        WebBrowser1.Navigate(Application.StartupPath & "\" & "sys.mht")
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        WebBrowser1.Width = Me.Width - 25
        WebBrowser1.Height = Me.Height - 100
        ' Label1 is 481 wide, so this roughly centres it: width 1280 gives Left 390.
        Label1.Left = (Me.Width / 2) - 250
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub WebBrowser2_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' This reloads the file written in Load.
        WebBrowser1.Navigate(Application.StartupPath & "\" & "sys.mht")
    End Sub
End Class
