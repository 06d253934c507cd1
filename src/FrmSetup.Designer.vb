<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSetup))
        Me.BtnSave = New System.Windows.Forms.Button
        Me.ChkNoWarning = New System.Windows.Forms.CheckBox
        Me.ChkBlink = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(205, 56)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 23)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'ChkNoWarning
        '
        Me.ChkNoWarning.AutoSize = True
        Me.ChkNoWarning.Location = New System.Drawing.Point(12, 12)
        Me.ChkNoWarning.Name = "ChkNoWarning"
        Me.ChkNoWarning.Size = New System.Drawing.Size(278, 17)
        Me.ChkNoWarning.TabIndex = 1
        Me.ChkNoWarning.Text = "Do not show information box when WAN IP changes "
        Me.ChkNoWarning.UseVisualStyleBackColor = True
        '
        'ChkBlink
        '
        Me.ChkBlink.AutoSize = True
        Me.ChkBlink.Location = New System.Drawing.Point(12, 35)
        Me.ChkBlink.Name = "ChkBlink"
        Me.ChkBlink.Size = New System.Drawing.Size(201, 17)
        Me.ChkBlink.TabIndex = 2
        Me.ChkBlink.Text = "Do not blink when WAN IP changes "
        Me.ChkBlink.UseVisualStyleBackColor = True
        '
        'FrmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 91)
        Me.Controls.Add(Me.ChkBlink)
        Me.Controls.Add(Me.ChkNoWarning)
        Me.Controls.Add(Me.BtnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents ChkNoWarning As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBlink As System.Windows.Forms.CheckBox
End Class
