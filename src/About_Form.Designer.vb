Partial Public Class About_Form
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents AppIcon_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TalletoLogo_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AppTitle_Label As System.Windows.Forms.Label
    Friend WithEvents AppSubTitle_Label As System.Windows.Forms.Label
    Friend WithEvents AppVersion_Label As System.Windows.Forms.Label
    Friend WithEvents Copyright_Label As System.Windows.Forms.Label
    Friend WithEvents LicensedTo_Label As System.Windows.Forms.Label
    Friend WithEvents UserName_Label As System.Windows.Forms.Label
    Friend WithEvents Organization_Label As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents SeparateLine_PictureBox As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(About_Form))
        Me.AppIcon_PictureBox = New System.Windows.Forms.PictureBox
        Me.TalletoLogo_PictureBox = New System.Windows.Forms.PictureBox
        Me.AppTitle_Label = New System.Windows.Forms.Label
        Me.AppSubTitle_Label = New System.Windows.Forms.Label
        Me.AppVersion_Label = New System.Windows.Forms.Label
        Me.Copyright_Label = New System.Windows.Forms.Label
        Me.LicensedTo_Label = New System.Windows.Forms.Label
        Me.UserName_Label = New System.Windows.Forms.Label
        Me.Organization_Label = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SeparateLine_PictureBox = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'AppIcon_PictureBox
        '
        Me.AppIcon_PictureBox.Image = CType(resources.GetObject("AppIcon_PictureBox.Image"), System.Drawing.Image)
        Me.AppIcon_PictureBox.Location = New System.Drawing.Point(16, 12)
        Me.AppIcon_PictureBox.Name = "AppIcon_PictureBox"
        Me.AppIcon_PictureBox.Size = New System.Drawing.Size(32, 32)
        Me.AppIcon_PictureBox.TabIndex = 0
        Me.AppIcon_PictureBox.TabStop = False
        '
        'TalletoLogo_PictureBox
        '
        Me.TalletoLogo_PictureBox.Image = CType(resources.GetObject("TalletoLogo_PictureBox.Image"), System.Drawing.Image)
        Me.TalletoLogo_PictureBox.Location = New System.Drawing.Point(64, 10)
        Me.TalletoLogo_PictureBox.Name = "TalletoLogo_PictureBox"
        Me.TalletoLogo_PictureBox.Size = New System.Drawing.Size(33, 9)
        Me.TalletoLogo_PictureBox.TabIndex = 1
        Me.TalletoLogo_PictureBox.TabStop = False
        '
        'AppTitle_Label
        '
        Me.AppTitle_Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AppTitle_Label.Location = New System.Drawing.Point(104, 8)
        Me.AppTitle_Label.Name = "AppTitle_Label"
        Me.AppTitle_Label.Size = New System.Drawing.Size(56, 16)
        Me.AppTitle_Label.TabIndex = 0
        Me.AppTitle_Label.Text = "出発案内"
        '
        'AppSubTitle_Label
        '
        Me.AppSubTitle_Label.Location = New System.Drawing.Point(164, 8)
        Me.AppSubTitle_Label.Name = "AppSubTitle_Label"
        Me.AppSubTitle_Label.Size = New System.Drawing.Size(92, 16)
        Me.AppSubTitle_Label.TabIndex = 1
        Me.AppSubTitle_Label.Text = "大阪高速鉄道版"
        '
        'AppVersion_Label
        '
        Me.AppVersion_Label.Location = New System.Drawing.Point(64, 28)
        Me.AppVersion_Label.Name = "AppVersion_Label"
        Me.AppVersion_Label.Size = New System.Drawing.Size(64, 16)
        Me.AppVersion_Label.TabIndex = 2
        Me.AppVersion_Label.Text = "Version 2.0"
        '
        'Copyright_Label
        '
        Me.Copyright_Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright_Label.Location = New System.Drawing.Point(64, 60)
        Me.Copyright_Label.Name = "Copyright_Label"
        Me.Copyright_Label.Size = New System.Drawing.Size(236, 28)
        Me.Copyright_Label.TabIndex = 3
        '
        'LicensedTo_Label
        '
        Me.LicensedTo_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LicensedTo_Label.Location = New System.Drawing.Point(64, 104)
        Me.LicensedTo_Label.Name = "LicensedTo_Label"
        Me.LicensedTo_Label.Size = New System.Drawing.Size(212, 16)
        Me.LicensedTo_Label.TabIndex = 4
        Me.LicensedTo_Label.Text = "この製品は次の方にライセンスされています:"
        '
        'UserName_Label
        '
        Me.UserName_Label.Location = New System.Drawing.Point(72, 128)
        Me.UserName_Label.Name = "UserName_Label"
        Me.UserName_Label.Size = New System.Drawing.Size(300, 16)
        Me.UserName_Label.TabIndex = 5
        '
        'Organization_Label
        '
        Me.Organization_Label.Location = New System.Drawing.Point(72, 148)
        Me.Organization_Label.Name = "Organization_Label"
        Me.Organization_Label.Size = New System.Drawing.Size(300, 16)
        Me.Organization_Label.TabIndex = 6
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(288, 176)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 20)
        Me.OK_Button.TabIndex = 7
        Me.OK_Button.Text = "OK"
        '
        'SeparateLine_PictureBox
        '
        Me.SeparateLine_PictureBox.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SeparateLine_PictureBox.Location = New System.Drawing.Point(64, 168)
        Me.SeparateLine_PictureBox.Name = "SeparateLine_PictureBox"
        Me.SeparateLine_PictureBox.Size = New System.Drawing.Size(312, 1)
        Me.SeparateLine_PictureBox.TabIndex = 10
        Me.SeparateLine_PictureBox.TabStop = False
        '
        'About_Form
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(386, 203)
        Me.Controls.Add(Me.SeparateLine_PictureBox)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Organization_Label)
        Me.Controls.Add(Me.UserName_Label)
        Me.Controls.Add(Me.LicensedTo_Label)
        Me.Controls.Add(Me.Copyright_Label)
        Me.Controls.Add(Me.AppVersion_Label)
        Me.Controls.Add(Me.AppSubTitle_Label)
        Me.Controls.Add(Me.AppTitle_Label)
        Me.Controls.Add(Me.TalletoLogo_PictureBox)
        Me.Controls.Add(Me.AppIcon_PictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Talleto 出発案内のバージョン情報"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
