''' <summary>
''' On load, fills the About dialog's name and version labels from the application's assembly
''' information.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lbl_About_Name.Text = My.Application.Info.ProductName
        Lbl_About_Version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
