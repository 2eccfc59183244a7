<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPictureBoxMain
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
        Me.PBXMain = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PBXMain
        '
        Me.PBXMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBXMain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBXMain.Name = "PBXMain"
        '
        'UCPictureBoxMain
        '
        Me.Controls.Add(Me.PBXMain)
        Me.Name = "UCPictureBoxMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(800, 500)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents PBXMain As System.Windows.Forms.PictureBox
End Class
