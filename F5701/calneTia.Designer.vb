<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calneTia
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
        Dim ColorPack2 As F5701.ColorPack = New F5701.ColorPack()
        Dim ColorPack3 As F5701.ColorPack = New F5701.ColorPack()
        Dim ColorPack4 As F5701.ColorPack = New F5701.ColorPack()
        Dim ColorPack5 As F5701.ColorPack = New F5701.ColorPack()
        Dim ColorLinearGradient1 As F5701.ColorLinearGradient = New F5701.ColorLinearGradient()
        Dim ColorLinearGradient2 As F5701.ColorLinearGradient = New F5701.ColorLinearGradient()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.gTrkBar1 = New F5701.gTrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gTrkBar1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.textBox1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(239, 35)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'textBox1
        '
        Me.textBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.textBox1.Location = New System.Drawing.Point(204, 7)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(30, 20)
        Me.textBox1.TabIndex = 0
        Me.textBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gTrkBar1
        '
        ColorPack2.Border = System.Drawing.SystemColors.ActiveBorder
        ColorPack2.Face = System.Drawing.SystemColors.ActiveBorder
        ColorPack2.Highlight = System.Drawing.SystemColors.ActiveBorder
        Me.gTrkBar1.AButColor = ColorPack2
        Me.gTrkBar1.ArrowColorDown = System.Drawing.SystemColors.ActiveBorder
        Me.gTrkBar1.ArrowColorHover = System.Drawing.SystemColors.ActiveBorder
        Me.gTrkBar1.ArrowColorUp = System.Drawing.SystemColors.ActiveBorder
        Me.gTrkBar1.BackColor = System.Drawing.Color.White
        Me.gTrkBar1.ChangeLarge = 4
        ColorPack3.Border = System.Drawing.SystemColors.ActiveCaptionText
        ColorPack3.Face = System.Drawing.SystemColors.ButtonHighlight
        ColorPack3.Highlight = System.Drawing.SystemColors.ButtonFace
        Me.gTrkBar1.ColorDown = ColorPack3
        ColorPack4.Border = System.Drawing.SystemColors.ActiveCaptionText
        ColorPack4.Face = System.Drawing.SystemColors.ControlDark
        ColorPack4.Highlight = System.Drawing.SystemColors.ButtonShadow
        Me.gTrkBar1.ColorHover = ColorPack4
        ColorPack5.Border = System.Drawing.SystemColors.ControlLight
        ColorPack5.Face = System.Drawing.SystemColors.ControlDark
        ColorPack5.Highlight = System.Drawing.SystemColors.ButtonShadow
        Me.gTrkBar1.ColorUp = ColorPack5
        Me.gTrkBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gTrkBar1.FloatValue = False
        Me.gTrkBar1.Label = ""
        Me.gTrkBar1.Location = New System.Drawing.Point(0, 0)
        Me.gTrkBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.gTrkBar1.MaxValue = 63
        Me.gTrkBar1.Name = "gTrkBar1"
        Me.gTrkBar1.ShowFocus = False
        Me.gTrkBar1.Size = New System.Drawing.Size(199, 35)
        ColorLinearGradient1.ColorA = System.Drawing.Color.DimGray
        ColorLinearGradient1.ColorB = System.Drawing.Color.DimGray
        Me.gTrkBar1.SliderColorHigh = ColorLinearGradient1
        ColorLinearGradient2.ColorA = System.Drawing.Color.DimGray
        ColorLinearGradient2.ColorB = System.Drawing.Color.DimGray
        Me.gTrkBar1.SliderColorLow = ColorLinearGradient2
        Me.gTrkBar1.SliderShape = F5701.gTrackBar.eShape.Rectangle
        Me.gTrkBar1.SliderSize = New System.Drawing.Size(10, 20)
        Me.gTrkBar1.SliderWidthHigh = 1.0!
        Me.gTrkBar1.SliderWidthLow = 1.0!
        Me.gTrkBar1.TabIndex = 32
        Me.gTrkBar1.TickInterval = 8
        Me.gTrkBar1.TickOffset = 3
        Me.gTrkBar1.TickThickness = 1.0!
        Me.gTrkBar1.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.gTrkBar1.TickWidth = 7
        Me.gTrkBar1.UpDownWidth = 10
        Me.gTrkBar1.Value = 0
        Me.gTrkBar1.ValueAdjusted = 0.0!
        Me.gTrkBar1.ValueBoxBackColor = System.Drawing.Color.Transparent
        Me.gTrkBar1.ValueBoxBorder = System.Drawing.SystemColors.ActiveBorder
        Me.gTrkBar1.ValueBoxFontColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gTrkBar1.ValueDivisor = F5701.gTrackBar.eValueDivisor.e1
        Me.gTrkBar1.ValueStrFormat = Nothing
        '
        'calneTia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "calneTia"
        Me.Size = New System.Drawing.Size(239, 35)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents gTrkBar1 As F5701.gTrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
