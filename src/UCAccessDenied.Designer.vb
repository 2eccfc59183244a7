<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCAccessDenied
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LBLAccessDenied = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LBLAccessDenied
        '
        Me.LBLAccessDenied.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLAccessDenied.Font = New System.Drawing.Font("B Mitra", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LBLAccessDenied.ForeColor = System.Drawing.Color.Red
        Me.LBLAccessDenied.Text = "شما مجوز دسترسی به این بخش را ندارید"
        Me.LBLAccessDenied.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBLAccessDenied.Name = "LBLAccessDenied"
        '
        'UCAccessDenied
        '
        Me.Controls.Add(Me.LBLAccessDenied)
        Me.Name = "UCAccessDenied"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(800, 500)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents LBLAccessDenied As System.Windows.Forms.Label
End Class
