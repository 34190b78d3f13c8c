<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miMapViewer = New System.Windows.Forms.MenuItem
        Me.miLogViewer = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miCommonErrors = New System.Windows.Forms.MenuItem
        Me.miCommandLineCommands = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbMAPloc = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miMapViewer, Me.miLogViewer})
        Me.MenuItem1.Text = "View"
        '
        'miMapViewer
        '
        Me.miMapViewer.Index = 0
        Me.miMapViewer.Text = "Map Viewer"
        '
        'miLogViewer
        '
        Me.miLogViewer.Index = 1
        Me.miLogViewer.Text = "Log Viewer"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miCommonErrors, Me.miCommandLineCommands})
        Me.MenuItem2.Text = "Help"
        '
        'miCommonErrors
        '
        Me.miCommonErrors.Index = 0
        Me.miCommonErrors.Text = "Common Errors"
        '
        'miCommandLineCommands
        '
        Me.miCommandLineCommands.Index = 1
        Me.miCommandLineCommands.Text = "Command Line Commands"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ".map location:"
        '
        'tbMAPloc
        '
        Me.tbMAPloc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbMAPloc.Location = New System.Drawing.Point(94, 12)
        Me.tbMAPloc.Name = "tbMAPloc"
        Me.tbMAPloc.Size = New System.Drawing.Size(386, 20)
        Me.tbMAPloc.TabIndex = 1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 45)
        Me.Controls.Add(Me.tbMAPloc)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Compilator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miMapViewer As System.Windows.Forms.MenuItem
    Friend WithEvents miLogViewer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents miCommonErrors As System.Windows.Forms.MenuItem
    Friend WithEvents miCommandLineCommands As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbMAPloc As System.Windows.Forms.TextBox
End Class
