''' <summary>
''' Drives the main window as the program shows it, through its named controls.
''' </summary>
Public Class BrowserTests

    ''' <summary>
    ''' Both tests compare the URL box against this exact text, so it must match the form's home
    ''' address character for character.
    ''' </summary>
    Private Const HomeAddress As String = "http://www.baidu.com/index.html?yc"

    <Fact>
    Public Sub StartShowsTheHomeAddress()
        Using form As New MainForm()
            form.Show()
            Assert.Equal(HomeAddress, form.Controls("URL").Text)
        End Using
    End Sub

    <Fact>
    Public Sub HomePutsTheHomeAddressBack()
        Using form As New MainForm()
            form.Show()
            ' Overwriting the box first means the check below shows that Home restored the
            ' address, not merely that it was never changed.
            form.Controls("URL").Text = "http://example.org/"
            CType(form.Controls("HomeButton"), Button).PerformClick()
            Assert.Equal(HomeAddress, form.Controls("URL").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensOneAboutWindow()
        Using form As New MainForm()
            form.Show()
            Dim about As Button = CType(form.Controls("AboutButton"), Button)
            about.PerformClick()
            ' A snapshot taken after one click; comparing it after the second click shows that the
            ' same single window remains, with none added or replaced.
            Dim shown = Application.OpenForms.OfType(Of AboutForm)().ToList()
            about.PerformClick()
            Assert.Single(shown)
            Assert.Equal(shown, Application.OpenForms.OfType(Of AboutForm)().ToList())
            ' Closes the window so it does not stay in Application.OpenForms for later tests.
            shown(0).Close()
        End Using
    End Sub
End Class
