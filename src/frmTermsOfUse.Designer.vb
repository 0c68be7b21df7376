Option Strict On
Option Explicit On 

Partial Class frmTermsOfUse
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtTermsOfUse As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtTermsOfUse = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtTermsOfUse
        '
        Me.txtTermsOfUse.BackColor = System.Drawing.Color.White
        Me.txtTermsOfUse.Location = New System.Drawing.Point(8, 8)
        Me.txtTermsOfUse.Multiline = True
        Me.txtTermsOfUse.Name = "txtTermsOfUse"
        Me.txtTermsOfUse.ReadOnly = True
        Me.txtTermsOfUse.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTermsOfUse.Size = New System.Drawing.Size(472, 424)
        Me.txtTermsOfUse.TabIndex = 1
        Me.txtTermsOfUse.Text = ""
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(208, 440)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'frmTermsOfUse
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 466)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtTermsOfUse)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmTermsOfUse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SymeZa - Terms of Use"
        Me.ResumeLayout(False)

    End Sub

End Class
