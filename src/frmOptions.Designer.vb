<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.boxRetail = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.boxSteam = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkRetail = New System.Windows.Forms.CheckBox()
        Me.chkSteam = New System.Windows.Forms.CheckBox()
        Me.btnBrowseRetail = New System.Windows.Forms.Button()
        Me.btnBrowseSteam = New System.Windows.Forms.Button()
        Me.chkEADM = New System.Windows.Forms.CheckBox()
        Me.btnBrowseEADM = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.boxEADM = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(351, 347)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(255, 347)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'boxRetail
        '
        Me.boxRetail.Enabled = False
        Me.boxRetail.Location = New System.Drawing.Point(12, 88)
        Me.boxRetail.Name = "boxRetail"
        Me.boxRetail.Size = New System.Drawing.Size(661, 20)
        Me.boxRetail.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Disc Method Executable File (.exe)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Steam Executable File (.exe)"
        '
        'boxSteam
        '
        Me.boxSteam.Enabled = False
        Me.boxSteam.Location = New System.Drawing.Point(15, 181)
        Me.boxSteam.Name = "boxSteam"
        Me.boxSteam.Size = New System.Drawing.Size(658, 20)
        Me.boxSteam.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(192, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(370, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Example: C:\Program Files (x86)\EA Games\Bad Company 2\bfbc2game.exe"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(174, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(279, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Example: C:\Program Files (x86)\Valve\Steam\Steam.exe"
        '
        'chkRetail
        '
        Me.chkRetail.AutoSize = True
        Me.chkRetail.Location = New System.Drawing.Point(15, 30)
        Me.chkRetail.Name = "chkRetail"
        Me.chkRetail.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRetail.Size = New System.Drawing.Size(240, 17)
        Me.chkRetail.TabIndex = 8
        Me.chkRetail.Text = "Retail (Disc Method)/Other Digital Distribution"
        Me.chkRetail.UseVisualStyleBackColor = True
        '
        'chkSteam
        '
        Me.chkSteam.AutoSize = True
        Me.chkSteam.Location = New System.Drawing.Point(351, 30)
        Me.chkSteam.Name = "chkSteam"
        Me.chkSteam.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSteam.Size = New System.Drawing.Size(56, 17)
        Me.chkSteam.TabIndex = 9
        Me.chkSteam.Text = "Steam"
        Me.chkSteam.UseVisualStyleBackColor = True
        '
        'btnBrowseRetail
        '
        Me.btnBrowseRetail.Enabled = False
        Me.btnBrowseRetail.Location = New System.Drawing.Point(12, 114)
        Me.btnBrowseRetail.Name = "btnBrowseRetail"
        Me.btnBrowseRetail.Size = New System.Drawing.Size(661, 23)
        Me.btnBrowseRetail.TabIndex = 10
        Me.btnBrowseRetail.Text = "Browse"
        Me.btnBrowseRetail.UseVisualStyleBackColor = True
        '
        'btnBrowseSteam
        '
        Me.btnBrowseSteam.Enabled = False
        Me.btnBrowseSteam.Location = New System.Drawing.Point(15, 207)
        Me.btnBrowseSteam.Name = "btnBrowseSteam"
        Me.btnBrowseSteam.Size = New System.Drawing.Size(658, 23)
        Me.btnBrowseSteam.TabIndex = 11
        Me.btnBrowseSteam.Text = "Browse"
        Me.btnBrowseSteam.UseVisualStyleBackColor = True
        '
        'chkEADM
        '
        Me.chkEADM.AutoSize = True
        Me.chkEADM.Location = New System.Drawing.Point(492, 30)
        Me.chkEADM.Name = "chkEADM"
        Me.chkEADM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkEADM.Size = New System.Drawing.Size(181, 17)
        Me.chkEADM.TabIndex = 12
        Me.chkEADM.Text = "Retail (Online Activation)/EA DM"
        Me.chkEADM.UseVisualStyleBackColor = True
        '
        'btnBrowseEADM
        '
        Me.btnBrowseEADM.Enabled = False
        Me.btnBrowseEADM.Location = New System.Drawing.Point(16, 295)
        Me.btnBrowseEADM.Name = "btnBrowseEADM"
        Me.btnBrowseEADM.Size = New System.Drawing.Size(657, 23)
        Me.btnBrowseEADM.TabIndex = 16
        Me.btnBrowseEADM.Text = "Browse"
        Me.btnBrowseEADM.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "EA DM Executable File (.exe)"
        '
        'boxEADM
        '
        Me.boxEADM.Enabled = False
        Me.boxEADM.Location = New System.Drawing.Point(16, 269)
        Me.boxEADM.Name = "boxEADM"
        Me.boxEADM.Size = New System.Drawing.Size(657, 20)
        Me.boxEADM.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(174, 250)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(380, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Example: C:\Program Files (x86)\EA Games\Bad Company 2\bfbc2updater.exe"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 382)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnBrowseEADM)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.boxEADM)
        Me.Controls.Add(Me.chkEADM)
        Me.Controls.Add(Me.btnBrowseSteam)
        Me.Controls.Add(Me.btnBrowseRetail)
        Me.Controls.Add(Me.chkSteam)
        Me.Controls.Add(Me.chkRetail)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.boxSteam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.boxRetail)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(705, 420)
        Me.MinimumSize = New System.Drawing.Size(705, 420)
        Me.Name = "frmOptions"
        Me.Text = "Launcher Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents boxRetail As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxSteam As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkRetail As System.Windows.Forms.CheckBox
    Friend WithEvents chkSteam As System.Windows.Forms.CheckBox
    Friend WithEvents btnBrowseRetail As System.Windows.Forms.Button
    Friend WithEvents btnBrowseSteam As System.Windows.Forms.Button
    Friend WithEvents chkEADM As System.Windows.Forms.CheckBox
    Friend WithEvents btnBrowseEADM As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents boxEADM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
