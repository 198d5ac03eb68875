<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOGWarning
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
        Me.LOGYesButton = New System.Windows.Forms.Button()
        Me.LOGNoButton = New System.Windows.Forms.Button()
        Me.LOGRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'LOGYesButton
        '
        Me.LOGYesButton.BackColor = System.Drawing.SystemColors.Info
        Me.LOGYesButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LOGYesButton.ForeColor = System.Drawing.Color.Firebrick
        Me.LOGYesButton.Location = New System.Drawing.Point(35, 305)
        Me.LOGYesButton.Margin = New System.Windows.Forms.Padding(2)
        Me.LOGYesButton.Name = "LOGYesButton"
        Me.LOGYesButton.Size = New System.Drawing.Size(246, 51)
        Me.LOGYesButton.TabIndex = 0
        Me.LOGYesButton.Text = "YES"
        Me.LOGYesButton.UseVisualStyleBackColor = False
        '
        'LOGNoButton
        '
        Me.LOGNoButton.BackColor = System.Drawing.SystemColors.Info
        Me.LOGNoButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LOGNoButton.ForeColor = System.Drawing.Color.Firebrick
        Me.LOGNoButton.Location = New System.Drawing.Point(282, 305)
        Me.LOGNoButton.Margin = New System.Windows.Forms.Padding(2)
        Me.LOGNoButton.Name = "LOGNoButton"
        Me.LOGNoButton.Size = New System.Drawing.Size(246, 51)
        Me.LOGNoButton.TabIndex = 1
        Me.LOGNoButton.Text = "NO"
        Me.LOGNoButton.UseVisualStyleBackColor = False
        '
        'LOGRichTextBox
        '
        Me.LOGRichTextBox.Location = New System.Drawing.Point(3, 4)
        Me.LOGRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LOGRichTextBox.Name = "LOGRichTextBox"
        Me.LOGRichTextBox.Size = New System.Drawing.Size(556, 295)
        Me.LOGRichTextBox.TabIndex = 2
        Me.LOGRichTextBox.Text = ""
        '
        'LOGWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.LOGRichTextBox)
        Me.Controls.Add(Me.LOGNoButton)
        Me.Controls.Add(Me.LOGYesButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "LOGWarning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "W A R N I N G"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LOGYesButton As System.Windows.Forms.Button
    Friend WithEvents LOGNoButton As System.Windows.Forms.Button
    Friend WithEvents LOGRichTextBox As System.Windows.Forms.RichTextBox
End Class
