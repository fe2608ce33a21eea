Partial Public Class frmMain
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
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnScenario1 As System.Windows.Forms.Button
    Friend WithEvents btnScenario2 As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnScenario1 = New System.Windows.Forms.Button
        Me.btnScenario2 = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnScenario1
        '
        Me.btnScenario1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScenario1.Location = New System.Drawing.Point(24, 16)
        Me.btnScenario1.Name = "btnScenario1"
        Me.btnScenario1.Size = New System.Drawing.Size(176, 32)
        Me.btnScenario1.TabIndex = 0
        Me.btnScenario1.Text = "Complex Binding - Scenario 1"
        '
        'btnScenario2
        '
        Me.btnScenario2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScenario2.Location = New System.Drawing.Point(24, 64)
        Me.btnScenario2.Name = "btnScenario2"
        Me.btnScenario2.Size = New System.Drawing.Size(176, 32)
        Me.btnScenario2.TabIndex = 0
        Me.btnScenario2.Text = "Complex Binding - Scenario 2"
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(24, 112)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(176, 32)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "E&xit"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(274, 191)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.btnScenario2, Me.btnScenario1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMain"
        Me.Text = "Chapter 9 - Startup Example"
        Me.ResumeLayout(False)

    End Sub

End Class
