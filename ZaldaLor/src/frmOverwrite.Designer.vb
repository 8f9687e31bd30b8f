<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOverwrite
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOverwrite))
        Me.chkOverwrite = New System.Windows.Forms.CheckBox
        Me.cmdYes = New System.Windows.Forms.Button
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.cmdYesAll = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSaveAs = New System.Windows.Forms.Button
        Me.cmdSkip = New System.Windows.Forms.Button
        Me.cmdSkipAll = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.CommonDialog = New System.Windows.Forms.SaveFileDialog
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkOverwrite
        '
        Me.chkOverwrite.AutoSize = True
        Me.chkOverwrite.Location = New System.Drawing.Point(12, 105)
        Me.chkOverwrite.Name = "chkOverwrite"
        Me.chkOverwrite.Size = New System.Drawing.Size(297, 17)
        Me.chkOverwrite.TabIndex = 5
        Me.chkOverwrite.Text = "Always Overwrite (Never show this dialog message again)"
        Me.chkOverwrite.UseVisualStyleBackColor = True
        '
        'cmdYes
        '
        Me.cmdYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYes.Location = New System.Drawing.Point(12, 72)
        Me.cmdYes.Name = "cmdYes"
        Me.cmdYes.Size = New System.Drawing.Size(81, 25)
        Me.cmdYes.TabIndex = 0
        Me.cmdYes.Text = "&Yes"
        Me.ToolTip1.SetToolTip(Me.cmdYes, "Yes")
        Me.cmdYes.UseVisualStyleBackColor = True
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(12, 11)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(50, 49)
        Me.picLogo.TabIndex = 22
        Me.picLogo.TabStop = False
        '
        'cmdYesAll
        '
        Me.cmdYesAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYesAll.Location = New System.Drawing.Point(99, 72)
        Me.cmdYesAll.Name = "cmdYesAll"
        Me.cmdYesAll.Size = New System.Drawing.Size(81, 25)
        Me.cmdYesAll.TabIndex = 1
        Me.cmdYesAll.Text = "&Yes to All"
        Me.ToolTip1.SetToolTip(Me.cmdYesAll, "Yes to All")
        Me.cmdYesAll.UseVisualStyleBackColor = True
        '
        'cmdSaveAs
        '
        Me.cmdSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveAs.Location = New System.Drawing.Point(186, 72)
        Me.cmdSaveAs.Name = "cmdSaveAs"
        Me.cmdSaveAs.Size = New System.Drawing.Size(81, 25)
        Me.cmdSaveAs.TabIndex = 2
        Me.cmdSaveAs.Text = "&Save As"
        Me.ToolTip1.SetToolTip(Me.cmdSaveAs, "Save As")
        Me.cmdSaveAs.UseVisualStyleBackColor = True
        '
        'cmdSkip
        '
        Me.cmdSkip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSkip.Location = New System.Drawing.Point(273, 72)
        Me.cmdSkip.Name = "cmdSkip"
        Me.cmdSkip.Size = New System.Drawing.Size(81, 25)
        Me.cmdSkip.TabIndex = 3
        Me.cmdSkip.Text = "S&kip"
        Me.ToolTip1.SetToolTip(Me.cmdSkip, "Skip")
        Me.cmdSkip.UseVisualStyleBackColor = True
        '
        'cmdSkipAll
        '
        Me.cmdSkipAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSkipAll.Location = New System.Drawing.Point(360, 72)
        Me.cmdSkipAll.Name = "cmdSkipAll"
        Me.cmdSkipAll.Size = New System.Drawing.Size(81, 25)
        Me.cmdSkipAll.TabIndex = 4
        Me.cmdSkipAll.Text = "Skip &All"
        Me.ToolTip1.SetToolTip(Me.cmdSkipAll, "Skip All")
        Me.cmdSkipAll.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(70, 13)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(371, 49)
        Me.lblMsg.TabIndex = 27
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmOverwrite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 126)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.cmdSkipAll)
        Me.Controls.Add(Me.cmdSkip)
        Me.Controls.Add(Me.cmdSaveAs)
        Me.Controls.Add(Me.cmdYesAll)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.cmdYes)
        Me.Controls.Add(Me.chkOverwrite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOverwrite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Overwrite existing file"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkOverwrite As System.Windows.Forms.CheckBox
    Friend WithEvents cmdYes As System.Windows.Forms.Button
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents cmdYesAll As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdSaveAs As System.Windows.Forms.Button
    Friend WithEvents cmdSkip As System.Windows.Forms.Button
    Friend WithEvents cmdSkipAll As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents CommonDialog As System.Windows.Forms.SaveFileDialog
End Class
