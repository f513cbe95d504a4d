<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Topbar = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'Topbar
        '
        Me.Topbar.BackColor = System.Drawing.Color.LightGray
        Me.Topbar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Topbar.Location = New System.Drawing.Point(0, 0)
        Me.Topbar.Name = "Topbar"
        Me.Topbar.Size = New System.Drawing.Size(250, 25)
        Me.Topbar.TabIndex = 0
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 150)
        Me.Controls.Add(Me.Topbar)
        Me.Name = "Form2"
        Me.Text = "Reminder"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Topbar As Panel
End Class
