<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.URL = New System.Windows.Forms.TextBox
        Me.ForwardButton = New System.Windows.Forms.Button
        Me.BackButton = New System.Windows.Forms.Button
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.GoButton = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.HomeButton = New System.Windows.Forms.Button
        Me.ReloadButton = New System.Windows.Forms.Button
        Me.AboutButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'URL
        '
        Me.URL.Location = New System.Drawing.Point(178, 12)
        Me.URL.Multiline = True
        Me.URL.Name = "URL"
        Me.URL.Size = New System.Drawing.Size(557, 30)
        Me.URL.TabIndex = 1
        Me.URL.Text = "URL"
        '
        'ForwardButton
        '
        Me.ForwardButton.BackColor = System.Drawing.Color.PaleGreen
        Me.ForwardButton.Location = New System.Drawing.Point(3, 11)
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Size = New System.Drawing.Size(38, 37)
        Me.ForwardButton.TabIndex = 2
        Me.ForwardButton.Text = "前进"
        Me.ForwardButton.UseVisualStyleBackColor = False
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.PaleGreen
        Me.BackButton.Location = New System.Drawing.Point(45, 11)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(38, 37)
        Me.BackButton.TabIndex = 3
        Me.BackButton.Text = "后退"
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'RefreshButton
        '
        Me.RefreshButton.BackColor = System.Drawing.Color.Yellow
        Me.RefreshButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RefreshButton.Location = New System.Drawing.Point(132, 12)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(38, 36)
        Me.RefreshButton.TabIndex = 4
        Me.RefreshButton.Text = "刷新"
        Me.RefreshButton.UseVisualStyleBackColor = False
        '
        'GoButton
        '
        Me.GoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GoButton.Location = New System.Drawing.Point(741, 10)
        Me.GoButton.Name = "GoButton"
        Me.GoButton.Size = New System.Drawing.Size(38, 37)
        Me.GoButton.TabIndex = 6
        Me.GoButton.Text = "前往"
        Me.GoButton.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(-2, 48)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(869, 399)
        Me.WebBrowser1.TabIndex = 7
        '
        'HomeButton
        '
        Me.HomeButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HomeButton.Location = New System.Drawing.Point(89, 12)
        Me.HomeButton.Name = "HomeButton"
        Me.HomeButton.Size = New System.Drawing.Size(37, 36)
        Me.HomeButton.TabIndex = 8
        Me.HomeButton.Text = "主页"
        Me.HomeButton.UseVisualStyleBackColor = False
        '
        'ReloadButton
        '
        Me.ReloadButton.BackColor = System.Drawing.Color.Yellow
        Me.ReloadButton.Image = CType(resources.GetObject("ReloadButton.Image"), System.Drawing.Image)
        Me.ReloadButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReloadButton.Location = New System.Drawing.Point(829, 11)
        Me.ReloadButton.Name = "ReloadButton"
        Me.ReloadButton.Size = New System.Drawing.Size(38, 36)
        Me.ReloadButton.TabIndex = 9
        Me.ReloadButton.UseVisualStyleBackColor = False
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AboutButton.Location = New System.Drawing.Point(785, 10)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(38, 37)
        Me.AboutButton.TabIndex = 10
        Me.AboutButton.Text = "关于"
        Me.AboutButton.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 449)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.ReloadButton)
        Me.Controls.Add(Me.HomeButton)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.ForwardButton)
        Me.Controls.Add(Me.URL)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "永窗浏览器3.0---永窗科技"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents URL As System.Windows.Forms.TextBox
    Friend WithEvents ForwardButton As System.Windows.Forms.Button
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents GoButton As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents HomeButton As System.Windows.Forms.Button
    Friend WithEvents ReloadButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
End Class
