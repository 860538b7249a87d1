''' <summary>
''' Fills the About box's caption and labels from the assembly information when it loads, and closes
''' the box when OK is clicked.
''' </summary>
Public Class AboutBox

#Region "AboutBox Events"
    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled from the assembly information, so the box always matches the build.
        Me.Text = "About " & My.Application.Info.ProductName
        Me.Label_ProductName.Text = My.Application.Info.ProductName
        ' ToString(2) keeps only the major and minor version numbers, so the label reads like
        ' "Version 3.0".
        Me.Label_Version.Text = "Version " & My.Application.Info.Version.ToString(2)
        Me.Label_Copyright.Text = My.Application.Info.Copyright
        Me.Label_Description.Text = My.Application.Info.Description
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub
#End Region

End Class
