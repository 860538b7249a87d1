''' <summary>
''' Opens the About box from a fresh Main form's menu item, reads its name and version labels, then
''' clicks OK.
''' </summary>
Public Class AboutBoxTests

    <Fact>
    Sub HelpAboutShowsNameAndVersionAndOkClosesIt()
        Dim form As Main = StartMain()
        Dim shown As String = Nothing

        ClickForBox(AddressOf form.AboutToolStripMenuItem.PerformClick,
                    Sub(box)
                        Dim about As AboutBox = CType(box, AboutBox)
                        shown = about.Label_ProductName.Text & " " & about.Label_Version.Text
                        about.Button_OK.PerformClick()
                        ' Visible is read after the OK click, so False records that OK closed the
                        ' box.
                        shown &= " " & about.Visible
                    End Sub)

        Assert.Equal("SCUBA Cylinder Buoyancy Calculator Version 3.0 False", shown)
    End Sub

End Class
