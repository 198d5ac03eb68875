<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DETAILED_FIELD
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DETAILED_FIELD))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COPYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PASTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UNDERLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODIFIERtxtbx = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CUTToolStripMenuItem, Me.COPYToolStripMenuItem, Me.PASTEToolStripMenuItem, Me.REDToolStripMenuItem, Me.UNDERLINEToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 124)
        '
        'CUTToolStripMenuItem
        '
        Me.CUTToolStripMenuItem.Name = "CUTToolStripMenuItem"
        Me.CUTToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.CUTToolStripMenuItem.Text = "CUT"
        '
        'COPYToolStripMenuItem
        '
        Me.COPYToolStripMenuItem.Name = "COPYToolStripMenuItem"
        Me.COPYToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.COPYToolStripMenuItem.Text = "COPY"
        '
        'PASTEToolStripMenuItem
        '
        Me.PASTEToolStripMenuItem.Name = "PASTEToolStripMenuItem"
        Me.PASTEToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.PASTEToolStripMenuItem.Text = "PASTE"
        '
        'REDToolStripMenuItem
        '
        Me.REDToolStripMenuItem.Name = "REDToolStripMenuItem"
        Me.REDToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.REDToolStripMenuItem.Text = "RED"
        '
        'UNDERLINEToolStripMenuItem
        '
        Me.UNDERLINEToolStripMenuItem.Name = "UNDERLINEToolStripMenuItem"
        Me.UNDERLINEToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.UNDERLINEToolStripMenuItem.Text = "UNDERLINE"
        '
        'MODIFIERtxtbx
        '
        Me.MODIFIERtxtbx.ContextMenuStrip = Me.ContextMenuStrip1
        Me.MODIFIERtxtbx.Location = New System.Drawing.Point(4, 3)
        Me.MODIFIERtxtbx.Name = "MODIFIERtxtbx"
        Me.MODIFIERtxtbx.Size = New System.Drawing.Size(993, 556)
        Me.MODIFIERtxtbx.TabIndex = 1
        Me.MODIFIERtxtbx.Text = ""
        '
        'DETAILED_FIELD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1000, 562)
        Me.Controls.Add(Me.MODIFIERtxtbx)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DETAILED_FIELD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MODIFY THIS TEXTBOX TEXT"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CUTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents COPYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PASTEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents REDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MODIFIERtxtbx As RichTextBox
    Friend WithEvents UNDERLINEToolStripMenuItem As ToolStripMenuItem
End Class
