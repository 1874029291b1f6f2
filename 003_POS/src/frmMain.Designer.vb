<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstGroups = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstGroups
        '
        Me.lstGroups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstGroups.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.lstGroups.Name = "lstGroups"
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.lstGroups)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lstGroups As System.Windows.Forms.ListBox

End Class
