''' <summary>
''' Tests that the shown about form fills its title, labels and logo from the assembly, and that
''' each visit method marks its own link visited in order, leaving later links unvisited.
''' </summary>
Public Class AboutBoxTests

    <Fact>
    Public Sub LoadShowsTheAssemblyInformationAndTheLogo()
        Using form = New DFUGUI.AboutBox()
            form.Show()
            Assert.Equal("About DFUGUI", form.Text)
            Assert.Equal("DFUGUI", form.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", form.LabelVersion.Text)
            Assert.NotNull(form.LogoPictureBox.Image)
        End Using
    End Sub

    <Fact>
    Public Sub EachVisitLinkMarksItsOwnLinkVisitedBeforeTheBrowserIsAsked()
        Using form = New DFUGUI.AboutBox()
            Dim links = {form.GNUGPLLinkLabel, form.DFUGUILinkLabel, form.dfuprogrammerLinkLabel}
            Dim visits As Action() = {AddressOf form.VisitLinkGNU, AddressOf form.VisitLinkDFUGUI, AddressOf form.VisitLinkdfuprogrammer}
            For i = 0 To visits.Length - 1
                ' A Win32Exception from launching the browser is swallowed, so the check still
                ' sees the mark set before the launch.
                Try
                    visits(i).Invoke()
                Catch ex As System.ComponentModel.Win32Exception
                End Try
                Dim visitedSoFar = i
                ' After the second visit, expected is True, True, False.
                Assert.Equal(links.Select(Function(link, j) j <= visitedSoFar), links.Select(Function(link) link.LinkVisited))
            Next
        End Using
    End Sub

End Class
