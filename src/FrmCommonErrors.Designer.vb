<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCommonErrors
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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCommonErrors))
        Me.wbCommonErrors = New System.Windows.Forms.WebBrowser()
        Me.btnCommonErrorsClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wbCommonErrors
        '
        Me.wbCommonErrors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbCommonErrors.Location = New System.Drawing.Point(0, 0)
        Me.wbCommonErrors.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbCommonErrors.Name = "wbCommonErrors"
        Me.wbCommonErrors.Size = New System.Drawing.Size(862, 597)
        Me.wbCommonErrors.TabIndex = 1
        '
        'btnCommonErrorsClose
        '
        Me.btnCommonErrorsClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCommonErrorsClose.Location = New System.Drawing.Point(777, 603)
        Me.btnCommonErrorsClose.Name = "btnCommonErrorsClose"
        Me.btnCommonErrorsClose.Size = New System.Drawing.Size(73, 21)
        Me.btnCommonErrorsClose.TabIndex = 0
        Me.btnCommonErrorsClose.Text = "Close"
        Me.btnCommonErrorsClose.UseVisualStyleBackColor = True
        '
        'FrmCommonErrors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(862, 636)
        Me.Controls.Add(Me.wbCommonErrors)
        Me.Controls.Add(Me.btnCommonErrorsClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCommonErrors"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Common Mapping and Compiling Errors"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbCommonErrors As System.Windows.Forms.WebBrowser
    Friend WithEvents btnCommonErrorsClose As System.Windows.Forms.Button
End Class
