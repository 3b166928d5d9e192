<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecipeViewer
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.panelCenterTop = New System.Windows.Forms.Panel
        Me.lbIngredients = New System.Windows.Forms.ListBox
        Me.panelRightTop = New System.Windows.Forms.Panel
        Me.txtDirections = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pbRecipePhoto = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.PanelRightBottom = New System.Windows.Forms.Panel
        Me.PanelLeftBottom = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.RecipeHolderDatabaseDataSetRecipeViewer = New EntitiesLayer.RecipeHolderDatabaseDataSet
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.panelCenterTop.SuspendLayout()
        Me.panelRightTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.RecipeHolderDatabaseDataSetRecipeViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.82108!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.07628!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.241332!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(900, 792)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.panelCenterTop, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.panelRightTop, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(894, 380)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'panelCenterTop
        '
        Me.panelCenterTop.AutoScroll = True
        Me.panelCenterTop.Controls.Add(Me.lbIngredients)
        Me.panelCenterTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelCenterTop.Location = New System.Drawing.Point(301, 3)
        Me.panelCenterTop.Name = "panelCenterTop"
        Me.panelCenterTop.Size = New System.Drawing.Size(292, 374)
        Me.panelCenterTop.TabIndex = 1
        '
        'lbIngredients
        '
        Me.lbIngredients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbIngredients.FormattingEnabled = True
        Me.lbIngredients.Location = New System.Drawing.Point(0, 0)
        Me.lbIngredients.Name = "lbIngredients"
        Me.lbIngredients.Size = New System.Drawing.Size(292, 368)
        Me.lbIngredients.TabIndex = 0
        '
        'panelRightTop
        '
        Me.panelRightTop.Controls.Add(Me.txtDirections)
        Me.panelRightTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelRightTop.Location = New System.Drawing.Point(599, 3)
        Me.panelRightTop.Name = "panelRightTop"
        Me.panelRightTop.Size = New System.Drawing.Size(292, 374)
        Me.panelRightTop.TabIndex = 2
        '
        'txtDirections
        '
        Me.txtDirections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDirections.Location = New System.Drawing.Point(0, 0)
        Me.txtDirections.Multiline = True
        Me.txtDirections.Name = "txtDirections"
        Me.txtDirections.Size = New System.Drawing.Size(292, 374)
        Me.txtDirections.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pbRecipePhoto)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(292, 374)
        Me.Panel1.TabIndex = 3
        '
        'pbRecipePhoto
        '
        Me.pbRecipePhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbRecipePhoto.Location = New System.Drawing.Point(0, 0)
        Me.pbRecipePhoto.Name = "pbRecipePhoto"
        Me.pbRecipePhoto.Size = New System.Drawing.Size(292, 374)
        Me.pbRecipePhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbRecipePhoto.TabIndex = 0
        Me.pbRecipePhoto.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PanelRightBottom, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelLeftBottom, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 389)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(894, 350)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'PanelRightBottom
        '
        Me.PanelRightBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRightBottom.Location = New System.Drawing.Point(450, 3)
        Me.PanelRightBottom.Name = "PanelRightBottom"
        Me.PanelRightBottom.Size = New System.Drawing.Size(441, 344)
        Me.PanelRightBottom.TabIndex = 1
        '
        'PanelLeftBottom
        '
        Me.PanelLeftBottom.AutoScroll = True
        Me.PanelLeftBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLeftBottom.Location = New System.Drawing.Point(3, 3)
        Me.PanelLeftBottom.Name = "PanelLeftBottom"
        Me.PanelLeftBottom.Size = New System.Drawing.Size(441, 344)
        Me.PanelLeftBottom.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 745)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(894, 44)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'RecipeHolderDatabaseDataSetRecipeViewer
        '
        Me.RecipeHolderDatabaseDataSetRecipeViewer.DataSetName = "RecipeHolderDatabaseDataSet"
        Me.RecipeHolderDatabaseDataSetRecipeViewer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmRecipeViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 792)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmRecipeViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recipe Viewer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.panelCenterTop.ResumeLayout(False)
        Me.panelRightTop.ResumeLayout(False)
        Me.panelRightTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.RecipeHolderDatabaseDataSetRecipeViewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panelCenterTop As System.Windows.Forms.Panel
    Friend WithEvents panelRightTop As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelRightBottom As System.Windows.Forms.Panel
    Friend WithEvents PanelLeftBottom As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pbRecipePhoto As System.Windows.Forms.PictureBox
    Friend WithEvents RecipeHolderDatabaseDataSetRecipeViewer As EntitiesLayer.RecipeHolderDatabaseDataSet
    Friend WithEvents lbIngredients As System.Windows.Forms.ListBox
    Friend WithEvents txtDirections As System.Windows.Forms.TextBox
End Class
