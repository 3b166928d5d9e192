<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnitConversion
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbConversionUnitMeasurement = New System.Windows.Forms.ComboBox()
        Me.lblOriginalValue = New System.Windows.Forms.Label()
        Me.lblConversionValue = New System.Windows.Forms.Label()
        Me.txtOriginalValue = New System.Windows.Forms.TextBox()
        Me.txtConversionUnitMeasurement = New System.Windows.Forms.TextBox()
        Me.cbOriginalUnitMeasurement = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.btnAddUnitMeasurement = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.21053!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.78947!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(435, 198)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.25874!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.74126!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 179.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbConversionUnitMeasurement, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOriginalValue, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblConversionValue, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtOriginalValue, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtConversionUnitMeasurement, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbOriginalUnitMeasurement, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(429, 101)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'cbConversionUnitMeasurement
        '
        Me.cbConversionUnitMeasurement.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbConversionUnitMeasurement.FormattingEnabled = True
        Me.cbConversionUnitMeasurement.Location = New System.Drawing.Point(252, 65)
        Me.cbConversionUnitMeasurement.Name = "cbConversionUnitMeasurement"
        Me.cbConversionUnitMeasurement.Size = New System.Drawing.Size(170, 21)
        Me.cbConversionUnitMeasurement.TabIndex = 5
        '
        'lblOriginalValue
        '
        Me.lblOriginalValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOriginalValue.AutoSize = True
        Me.lblOriginalValue.Location = New System.Drawing.Point(15, 18)
        Me.lblOriginalValue.Name = "lblOriginalValue"
        Me.lblOriginalValue.Size = New System.Drawing.Size(72, 13)
        Me.lblOriginalValue.TabIndex = 0
        Me.lblOriginalValue.Text = "Original Value"
        '
        'lblConversionValue
        '
        Me.lblConversionValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblConversionValue.AutoSize = True
        Me.lblConversionValue.Location = New System.Drawing.Point(6, 69)
        Me.lblConversionValue.Name = "lblConversionValue"
        Me.lblConversionValue.Size = New System.Drawing.Size(90, 13)
        Me.lblConversionValue.TabIndex = 1
        Me.lblConversionValue.Text = "Conversion Value"
        '
        'txtOriginalValue
        '
        Me.txtOriginalValue.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtOriginalValue.Location = New System.Drawing.Point(106, 15)
        Me.txtOriginalValue.Name = "txtOriginalValue"
        Me.txtOriginalValue.Size = New System.Drawing.Size(132, 20)
        Me.txtOriginalValue.TabIndex = 2
        '
        'txtConversionUnitMeasurement
        '
        Me.txtConversionUnitMeasurement.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtConversionUnitMeasurement.Enabled = False
        Me.txtConversionUnitMeasurement.Location = New System.Drawing.Point(106, 65)
        Me.txtConversionUnitMeasurement.Name = "txtConversionUnitMeasurement"
        Me.txtConversionUnitMeasurement.Size = New System.Drawing.Size(132, 20)
        Me.txtConversionUnitMeasurement.TabIndex = 3
        '
        'cbOriginalUnitMeasurement
        '
        Me.cbOriginalUnitMeasurement.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbOriginalUnitMeasurement.FormattingEnabled = True
        Me.cbOriginalUnitMeasurement.Location = New System.Drawing.Point(252, 14)
        Me.cbOriginalUnitMeasurement.Name = "cbOriginalUnitMeasurement"
        Me.cbOriginalUnitMeasurement.Size = New System.Drawing.Size(170, 21)
        Me.cbOriginalUnitMeasurement.TabIndex = 4
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnConvert)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAddUnitMeasurement)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnExit)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 110)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(429, 85)
        Me.FlowLayoutPanel1.TabIndex = 1
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'btnConvert
        '
        Me.btnConvert.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnConvert.Location = New System.Drawing.Point(3, 20)
        Me.btnConvert.Margin = New System.Windows.Forms.Padding(3, 20, 10, 3)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(130, 29)
        Me.btnConvert.TabIndex = 0
        Me.btnConvert.Text = "Convert"
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'btnAddUnitMeasurement
        '
        Me.btnAddUnitMeasurement.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAddUnitMeasurement.Location = New System.Drawing.Point(146, 20)
        Me.btnAddUnitMeasurement.Margin = New System.Windows.Forms.Padding(3, 20, 10, 3)
        Me.btnAddUnitMeasurement.Name = "btnAddUnitMeasurement"
        Me.btnAddUnitMeasurement.Size = New System.Drawing.Size(130, 29)
        Me.btnAddUnitMeasurement.TabIndex = 1
        Me.btnAddUnitMeasurement.Text = "Add Unit Measurement"
        Me.btnAddUnitMeasurement.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnExit.Location = New System.Drawing.Point(289, 20)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(130, 29)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'frmUnitConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 198)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmUnitConversion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Conversion"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbConversionUnitMeasurement As System.Windows.Forms.ComboBox
    Friend WithEvents lblOriginalValue As System.Windows.Forms.Label
    Friend WithEvents lblConversionValue As System.Windows.Forms.Label
    Friend WithEvents txtOriginalValue As System.Windows.Forms.TextBox
    Friend WithEvents txtConversionUnitMeasurement As System.Windows.Forms.TextBox
    Friend WithEvents cbOriginalUnitMeasurement As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents btnAddUnitMeasurement As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
