''' <summary>
''' Shows the program title and version when it loads, and takes its own name out of the shared
''' open-window register when it closes.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitel.Text = My.Application.Info.Title & vbLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub frmAbout_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clsGlobal.FormSchliessen(Me.Name)
    End Sub

End Class
