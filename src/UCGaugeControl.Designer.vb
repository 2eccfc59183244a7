<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCGaugeControl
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
        Me.components = New System.ComponentModel.Container()
        Dim GaugeCircularScale4 As DevComponents.Instrumentation.GaugeCircularScale = New DevComponents.Instrumentation.GaugeCircularScale()
        Dim GaugePointer2 As DevComponents.Instrumentation.GaugePointer = New DevComponents.Instrumentation.GaugePointer()
        Dim GaugeRange2 As DevComponents.Instrumentation.GaugeRange = New DevComponents.Instrumentation.GaugeRange()
        Dim GaugeSection2 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GradientFillColor9 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GradientFillColor10 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GaugeControl = New DevComponents.Instrumentation.GaugeControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel__Weight = New DevComponents.DotNetBar.PanelEx()
        Me.LblWeight = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LBL_Weight = New DevComponents.DotNetBar.PanelEx()
        Me.LblWeightUnit = New System.Windows.Forms.Label()
        Me.IndicatorSerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.GateControlSerialPort = New System.IO.Ports.SerialPort(Me.components)
        CType(Me.GaugeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel__Weight.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.LBL_Weight.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'GaugeControl
        '
        Me.GaugeControl.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        GaugeCircularScale4.MaxPin.Name = "MaxPin"
        GaugeCircularScale4.MinPin.Name = "MinPin"
        GaugeCircularScale4.Name = "Scale1"
        GaugePointer2.CapFillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer2.CapFillColor.BorderWidth = 1
        GaugePointer2.CapFillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer2.CapFillColor.Color2 = System.Drawing.Color.DimGray
        GaugePointer2.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer2.FillColor.BorderWidth = 1
        GaugePointer2.FillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer2.FillColor.Color2 = System.Drawing.Color.Red
        GaugePointer2.Length = 0.358!
        GaugePointer2.Name = "Pointer1"
        GaugePointer2.NeedleStyle = DevComponents.Instrumentation.NeedlePointerStyle.Style6
        GaugePointer2.Style = DevComponents.Instrumentation.PointerStyle.Needle
        GaugePointer2.Value = 22.0R
        GaugeCircularScale4.Pointers.AddRange(New DevComponents.Instrumentation.GaugePointer() {GaugePointer2})
        GaugeRange2.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugeRange2.FillColor.BorderWidth = 1
        GaugeRange2.FillColor.Color1 = System.Drawing.Color.Lime
        GaugeRange2.FillColor.Color2 = System.Drawing.Color.Red
        GaugeRange2.Name = "Range1"
        GaugeRange2.ScaleOffset = 0.28!
        GaugeRange2.StartValue = 50.0R
        GaugeCircularScale4.Ranges.AddRange(New DevComponents.Instrumentation.GaugeRange() {GaugeRange2})
        GaugeSection2.FillColor.Color1 = System.Drawing.Color.DarkBlue
        GaugeSection2.FillColor.Color2 = System.Drawing.Color.Purple
        GaugeSection2.Name = "Section1"
        GaugeCircularScale4.Sections.AddRange(New DevComponents.Instrumentation.GaugeSection() {GaugeSection2})
        Me.GaugeControl.CircularScales.AddRange(New DevComponents.Instrumentation.GaugeCircularScale() {GaugeCircularScale4})
        Me.GaugeControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl.Frame.AddGlassEffect = True
        GradientFillColor9.Color1 = System.Drawing.Color.Gainsboro
        GradientFillColor9.Color2 = System.Drawing.Color.DarkGray
        Me.GaugeControl.Frame.BackColor = GradientFillColor9
        GradientFillColor10.BorderColor = System.Drawing.Color.Gainsboro
        GradientFillColor10.BorderWidth = 1
        GradientFillColor10.Color1 = System.Drawing.Color.White
        GradientFillColor10.Color2 = System.Drawing.Color.DimGray
        Me.GaugeControl.Frame.FrameColor = GradientFillColor10
        Me.GaugeControl.Frame.InnerBevel = 0.036!
        Me.GaugeControl.Frame.OuterBevel = 0.04!
        Me.GaugeControl.Frame.RoundRectangleArc = 0.062!
        Me.GaugeControl.Location = New System.Drawing.Point(0, 0)
        Me.GaugeControl.Margin = New System.Windows.Forms.Padding(5)
        Me.GaugeControl.Name = "GaugeControl"
        Me.GaugeControl.Size = New System.Drawing.Size(472, 586)
        Me.GaugeControl.TabIndex = 22
        Me.GaugeControl.Text = "GaugeControl1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel__Weight, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LBL_Weight, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 87.33108!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.66892!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(474, 717)
        Me.TableLayoutPanel1.TabIndex = 26
        '
        'Panel__Weight
        '
        Me.Panel__Weight.AutoSize = True
        Me.Panel__Weight.CanvasColor = System.Drawing.SystemColors.Control
        Me.Panel__Weight.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Panel__Weight.Controls.Add(Me.LblWeight)
        Me.Panel__Weight.DisabledBackColor = System.Drawing.Color.Empty
        Me.Panel__Weight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel__Weight.Font = New System.Drawing.Font("B Titr", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Panel__Weight.Location = New System.Drawing.Point(1, 589)
        Me.Panel__Weight.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel__Weight.Name = "Panel__Weight"
        Me.Panel__Weight.Size = New System.Drawing.Size(472, 83)
        Me.Panel__Weight.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.Panel__Weight.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Panel__Weight.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Panel__Weight.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Panel__Weight.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Panel__Weight.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Panel__Weight.Style.GradientAngle = 90
        Me.Panel__Weight.TabIndex = 30
        Me.Panel__Weight.TextDockConstrained = False
        '
        'LblWeight
        '
        Me.LblWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblWeight.ForeColor = System.Drawing.Color.Blue
        Me.LblWeight.Location = New System.Drawing.Point(0, 0)
        Me.LblWeight.Name = "LblWeight"
        Me.LblWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblWeight.Size = New System.Drawing.Size(472, 83)
        Me.LblWeight.TabIndex = 0
        Me.LblWeight.Text = "00000"
        Me.LblWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx1.Controls.Add(Me.GaugeControl)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(1, 1)
        Me.PanelEx1.Margin = New System.Windows.Forms.Padding(1)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(472, 586)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'LBL_Weight
        '
        Me.LBL_Weight.AutoSize = True
        Me.LBL_Weight.CanvasColor = System.Drawing.SystemColors.Control
        Me.LBL_Weight.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.LBL_Weight.Controls.Add(Me.LblWeightUnit)
        Me.LBL_Weight.DisabledBackColor = System.Drawing.Color.Empty
        Me.LBL_Weight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBL_Weight.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBL_Weight.Location = New System.Drawing.Point(1, 674)
        Me.LBL_Weight.Margin = New System.Windows.Forms.Padding(1)
        Me.LBL_Weight.Name = "LBL_Weight"
        Me.LBL_Weight.Size = New System.Drawing.Size(472, 42)
        Me.LBL_Weight.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.LBL_Weight.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.LBL_Weight.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.LBL_Weight.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LBL_Weight.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.LBL_Weight.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.LBL_Weight.Style.GradientAngle = 90
        Me.LBL_Weight.TabIndex = 22
        Me.LBL_Weight.Text = "کیلوگرم"
        '
        'LblWeightUnit
        '
        Me.LblWeightUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblWeightUnit.Font = New System.Drawing.Font("B Mitra", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblWeightUnit.Location = New System.Drawing.Point(0, 0)
        Me.LblWeightUnit.Name = "LblWeightUnit"
        Me.LblWeightUnit.Size = New System.Drawing.Size(472, 42)
        Me.LblWeightUnit.TabIndex = 0
        Me.LblWeightUnit.Text = "کیلوگرم"
        Me.LblWeightUnit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UCGaugeControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCGaugeControl"
        Me.Size = New System.Drawing.Size(474, 717)
        CType(Me.GaugeControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel__Weight.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.LBL_Weight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GaugeControl As DevComponents.Instrumentation.GaugeControl
    Friend WithEvents LBL_Weight1 As System.Windows.Forms.Label
    Friend WithEvents LBL_Weight As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel__Weight As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LblWeight As System.Windows.Forms.Label
    Friend WithEvents LblWeightUnit As System.Windows.Forms.Label
    Friend WithEvents IndicatorSerialPort As System.IO.Ports.SerialPort
    Friend WithEvents GateControlSerialPort As System.IO.Ports.SerialPort
End Class
