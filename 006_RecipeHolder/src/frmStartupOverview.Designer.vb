<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartupOverview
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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.mnuAccount = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewAccount = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditAccount = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProfileLogIn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLogIn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLogOff = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRecipe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewRecipe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditRecipe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearchRecipe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRecipeViewer = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewIngredientTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProgramInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.toolStripStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAccount, Me.mnuRecipe, Me.mnuAbout})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1192, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuAccount
        '
        Me.mnuAccount.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewAccount, Me.mnuEditAccount, Me.mnuProfileLogIn, Me.mnuLogIn, Me.mnuLogOff, Me.ToolStripSeparator1, Me.mnuExit})
        Me.mnuAccount.Name = "mnuAccount"
        Me.mnuAccount.Size = New System.Drawing.Size(58, 20)
        Me.mnuAccount.Text = "Account"
        '
        'mnuNewAccount
        '
        Me.mnuNewAccount.Name = "mnuNewAccount"
        Me.mnuNewAccount.Size = New System.Drawing.Size(148, 22)
        Me.mnuNewAccount.Text = "New Account"
        '
        'mnuEditAccount
        '
        Me.mnuEditAccount.Name = "mnuEditAccount"
        Me.mnuEditAccount.Size = New System.Drawing.Size(148, 22)
        Me.mnuEditAccount.Text = "Edit Account"
        '
        'mnuProfileLogIn
        '
        Me.mnuProfileLogIn.Name = "mnuProfileLogIn"
        Me.mnuProfileLogIn.Size = New System.Drawing.Size(148, 22)
        Me.mnuProfileLogIn.Text = "Profile Log In"
        '
        'mnuLogIn
        '
        Me.mnuLogIn.Name = "mnuLogIn"
        Me.mnuLogIn.Size = New System.Drawing.Size(148, 22)
        Me.mnuLogIn.Text = "Log In"
        '
        'mnuLogOff
        '
        Me.mnuLogOff.Name = "mnuLogOff"
        Me.mnuLogOff.Size = New System.Drawing.Size(148, 22)
        Me.mnuLogOff.Text = "Log Off"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(148, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuRecipe
        '
        Me.mnuRecipe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewRecipe, Me.mnuEditRecipe, Me.mnuSearchRecipe, Me.mnuRecipeViewer, Me.mnuNewIngredientTypes})
        Me.mnuRecipe.Name = "mnuRecipe"
        Me.mnuRecipe.Size = New System.Drawing.Size(51, 20)
        Me.mnuRecipe.Text = "Recipe"
        '
        'mnuNewRecipe
        '
        Me.mnuNewRecipe.Name = "mnuNewRecipe"
        Me.mnuNewRecipe.Size = New System.Drawing.Size(191, 22)
        Me.mnuNewRecipe.Text = "New Recipe"
        '
        'mnuEditRecipe
        '
        Me.mnuEditRecipe.Enabled = False
        Me.mnuEditRecipe.Name = "mnuEditRecipe"
        Me.mnuEditRecipe.Size = New System.Drawing.Size(191, 22)
        Me.mnuEditRecipe.Text = "Edit Recipe"
        '
        'mnuSearchRecipe
        '
        Me.mnuSearchRecipe.Name = "mnuSearchRecipe"
        Me.mnuSearchRecipe.Size = New System.Drawing.Size(191, 22)
        Me.mnuSearchRecipe.Text = "Search Recipe"
        '
        'mnuRecipeViewer
        '
        Me.mnuRecipeViewer.Enabled = False
        Me.mnuRecipeViewer.Name = "mnuRecipeViewer"
        Me.mnuRecipeViewer.Size = New System.Drawing.Size(191, 22)
        Me.mnuRecipeViewer.Text = "Recipe Viewer"
        '
        'mnuNewIngredientTypes
        '
        Me.mnuNewIngredientTypes.Name = "mnuNewIngredientTypes"
        Me.mnuNewIngredientTypes.Size = New System.Drawing.Size(191, 22)
        Me.mnuNewIngredientTypes.Text = "New Ingredient Types"
        '
        'mnuAbout
        '
        Me.mnuAbout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProgramInfo})
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(48, 20)
        Me.mnuAbout.Text = "About"
        '
        'mnuProgramInfo
        '
        Me.mnuProgramInfo.Name = "mnuProgramInfo"
        Me.mnuProgramInfo.Size = New System.Drawing.Size(184, 22)
        Me.mnuProgramInfo.Text = "Program Information"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripStatus})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 844)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1192, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'toolStripStatus
        '
        Me.toolStripStatus.Name = "toolStripStatus"
        Me.toolStripStatus.Size = New System.Drawing.Size(38, 17)
        Me.toolStripStatus.Text = "Status"
        '
        'frmStartupOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 866)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximumSize = New System.Drawing.Size(1400, 1100)
        Me.MinimumSize = New System.Drawing.Size(1000, 800)
        Me.Name = "frmStartupOverview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recipe Holder"
        Me.TopMost = True
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents toolStripStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProfileLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecipe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewRecipe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRecipe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchRecipe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecipeViewer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewIngredientTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProgramInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLogOff As System.Windows.Forms.ToolStripMenuItem

End Class
