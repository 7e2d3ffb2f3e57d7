<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.lstTable = New System.Windows.Forms.ListBox
        Me.btnMultiply = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstTable
        '
        Me.lstTable.FormattingEnabled = True
        Me.lstTable.Location = New System.Drawing.Point(12, 41)
        Me.lstTable.Name = "lstTable"
        Me.lstTable.Size = New System.Drawing.Size(90, 121)
        Me.lstTable.TabIndex = 0
        '
        'btnMultiply
        '
        Me.btnMultiply.Location = New System.Drawing.Point(12, 12)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(91, 23)
        Me.btnMultiply.TabIndex = 1
        Me.btnMultiply.Text = "Multiply"
        Me.btnMultiply.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(115, 176)
        Me.Controls.Add(Me.btnMultiply)
        Me.Controls.Add(Me.lstTable)
        Me.Name = "frmMain"
        Me.Text = "For..Next Loop Example 4"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstTable As System.Windows.Forms.ListBox
    Friend WithEvents btnMultiply As System.Windows.Forms.Button

End Class
