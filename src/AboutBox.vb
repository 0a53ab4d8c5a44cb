Public NotInheritable Class AboutBox
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty Title falls back to the assembly name.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    ''' <summary>
    ''' Every exception from opening the link becomes one generic message, and the dialog stays
    ''' open.
    ''' </summary>
    Private Sub GNUGPLLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GNUGPLLinkLabel.LinkClicked
        Try
            VisitLinkGNU()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
    ''' <summary>
    ''' LinkVisited is set before the browser is started, so the link shows as visited even when
    ''' opening it fails.
    ''' </summary>
    Public Sub VisitLinkGNU()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        GNUGPLLinkLabel.LinkVisited = True
        ' Starting a URL hands it to the shell's default browser; if that fails, the exception
        ' reaches the click handler's message box.
        System.Diagnostics.Process.Start("https://www.gnu.org/licenses/gpl-3.0.html")
    End Sub
    Private Sub DFUGUILinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DFUGUILinkLabel.LinkClicked
        Try
            VisitLinkDFUGUI()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
    Public Sub VisitLinkDFUGUI()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        DFUGUILinkLabel.LinkVisited = True
        System.Diagnostics.Process.Start("https://code.example/example-user/DFUGUI")
    End Sub
    Private Sub dfuprogrammerLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles dfuprogrammerLinkLabel.LinkClicked
        Try
            VisitLinkdfuprogrammer()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
    Public Sub VisitLinkdfuprogrammer()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        dfuprogrammerLinkLabel.LinkVisited = True
        System.Diagnostics.Process.Start("https://github.com/dfu-programmer/dfu-programmer")
    End Sub
End Class
