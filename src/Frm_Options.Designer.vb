<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Options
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Txt_HTML = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_HTML
        '
        Me.Txt_HTML.Location = New System.Drawing.Point(3, 9)
        Me.Txt_HTML.Multiline = True
        Me.Txt_HTML.Name = "Txt_HTML"
        Me.Txt_HTML.Size = New System.Drawing.Size(234, 259)
        Me.Txt_HTML.TabIndex = 0
        '
        'Frm_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Txt_HTML)
        Me.Menu = Me.mainMenu1
        Me.Name = "Frm_Options"
        Me.Text = "Frm_Options"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt_HTML As System.Windows.Forms.TextBox
End Class
