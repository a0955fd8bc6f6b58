' The About dialog's jobs, through the form as the program opens it (run under Xvfb).
Public Class AboutFormTests
    ''' <summary>
    ''' The same key the example program writes, under the current user, so these tests change that
    ''' user's registry.
    ''' </summary>
    Private Const GeneralKeyPath As String = "SOFTWARE\Talleto\YDDOM\2.0\General"

    ''' <summary>
    ''' Looks a control up by Name among the form's own controls; an unknown name yields Nothing,
    ''' and reading Text then throws and fails the test.
    ''' </summary>
    Private Shared Function ShownLabel(ByVal about As About_Form, ByVal name As String) As String
        Return about.Controls(name).Text
    End Function

    ''' <summary>
    ''' Builds and shows a new form for each check, rather than reusing one.
    ''' </summary>
    Private Shared Sub AssertShownLicensee(ByVal userName As String, ByVal organization As String)
        Using about As New About_Form()
            about.Show()
            Assert.Equal(userName, ShownLabel(about, "UserName_Label"))
            Assert.Equal(organization, ShownLabel(about, "Organization_Label"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheCopyrightOfTheVersionInfo()
        Using about As New About_Form()
            about.Show()
            Dim copyright As String = FileVersionInfo.GetVersionInfo(GetType(About_Form).Assembly.Location).LegalCopyright
            Assert.False(String.IsNullOrWhiteSpace(copyright))
            Assert.Equal(copyright, ShownLabel(about, "Copyright_Label"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheLicenseeAndBlanksWhenTheValuesAreGone()
        Using generalKey As RegistryKey = Registry.CurrentUser.CreateSubKey(GeneralKeyPath)
            generalKey.SetValue("UserName", "山田 太郎")
            generalKey.SetValue("Organization", "大阪高速鉄道")
        End Using
        AssertShownLicensee("山田 太郎", "大阪高速鉄道")

        Using generalKey As RegistryKey = Registry.CurrentUser.CreateSubKey(GeneralKeyPath)
            ' DeleteValue throws if a value is missing, so this relies on the writes above.
            generalKey.DeleteValue("UserName")
            generalKey.DeleteValue("Organization")
        End Using
        AssertShownLicensee("", "")

        ' The second absent case: the whole key is gone, not only its values, and blanks are still
        ' expected.
        Registry.CurrentUser.DeleteSubKeyTree(GeneralKeyPath)
        AssertShownLicensee("", "")
    End Sub

    <Fact>
    Public Sub OkClosesTheDialog()
        Using about As New About_Form()
            ' ShowDialog blocks until the form closes, so the click is made from Shown, once the
            ' dialog is up.
            AddHandler about.Shown, Sub() CType(about.Controls("OK_Button"), Button).PerformClick()
            Assert.Equal(DialogResult.OK, about.ShowDialog())
            Assert.False(about.Visible)
        End Using
    End Sub
End Class
