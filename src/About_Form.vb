Option Strict On
Imports Microsoft.Win32
Partial Public Class About_Form
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub About_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Show the application info
        Me.AppTitle_Label.BackColor = Color.Transparent
        Me.AppSubTitle_Label.BackColor = Color.Transparent
        Me.AppVersion_Label.BackColor = Color.Transparent
        Me.Copyright_Label.BackColor = Color.Transparent
        Me.LicensedTo_Label.BackColor = Color.Transparent
        Me.UserName_Label.BackColor = Color.Transparent
        Me.Organization_Label.BackColor = Color.Transparent

        'The copyright information is stored on version info.
        Me.Copyright_Label.Text = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).LegalCopyright

        'The licensee is stored in the registry.
        Dim generalKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Talleto\YDDOM\2.0\General", True)
        Dim UserName, Organization As String
        ' If the key does not exist, OpenSubKey returns Nothing, so the ?. operators yield Nothing
        ' instead of throwing and the labels end up blank.
        UserName = CStr(generalKey?.GetValue("UserName"))
        ' In VB, comparing a String to Nothing with = is also true for an empty string, so both a
        ' missing value and "" become "".
        If (UserName = Nothing) Then UserName = ""
        Organization = CStr(generalKey?.GetValue("Organization"))
        If (Organization = Nothing) Then Organization = ""
        generalKey?.Close()
        Me.UserName_Label.Text = UserName
        Me.Organization_Label.Text = Organization

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.Close()

    End Sub
End Class
