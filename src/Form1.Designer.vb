Partial Public Class Form1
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

    Friend WithEvents cmdTest As System.Windows.Forms.Button
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdTest = New System.Windows.Forms.Button
        Me.lblTest = New System.Windows.Forms.Label
        Me.cmdReset = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdTest
        '
        Me.cmdTest.Location = New System.Drawing.Point(152, 136)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.TabIndex = 0
        Me.cmdTest.Text = "Test"
        '
        'lblTest
        '
        Me.lblTest.Location = New System.Drawing.Point(144, 56)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.TabIndex = 1
        Me.lblTest.Text = "it works"
        Me.lblTest.Visible = False
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(152, 184)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.TabIndex = 2
        Me.cmdReset.Text = "reset"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.lblTest)
        Me.Controls.Add(Me.cmdTest)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

End Class
