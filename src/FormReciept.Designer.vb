<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReciept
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
        Me.HeaderText = New System.Windows.Forms.Label()
        Me.PageNameLable = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Btn_Done = New System.Windows.Forms.Button()
        Me.RecieptLines = New System.Windows.Forms.ListBox()
        Me.RecieptTotals = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HeaderText
        '
        Me.HeaderText.AutoSize = True
        Me.HeaderText.Font = New System.Drawing.Font("Forte", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderText.Location = New System.Drawing.Point(3, 9)
        Me.HeaderText.Name = "HeaderText"
        Me.HeaderText.Size = New System.Drawing.Size(284, 70)
        Me.HeaderText.TabIndex = 2
        Me.HeaderText.Text = "NightBar"
        '
        'PageNameLable
        '
        Me.PageNameLable.AutoSize = True
        Me.PageNameLable.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageNameLable.Location = New System.Drawing.Point(295, 34)
        Me.PageNameLable.Name = "PageNameLable"
        Me.PageNameLable.Size = New System.Drawing.Size(82, 24)
        Me.PageNameLable.TabIndex = 101
        Me.PageNameLable.Text = "Reciept"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(448, 459)
        Me.ShapeContainer1.TabIndex = 102
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 494
        Me.LineShape1.Y1 = 84
        Me.LineShape1.Y2 = 84
        '
        'Btn_Done
        '
        Me.Btn_Done.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Done.Location = New System.Drawing.Point(3, 89)
        Me.Btn_Done.Name = "Btn_Done"
        Me.Btn_Done.Size = New System.Drawing.Size(86, 367)
        Me.Btn_Done.TabIndex = 103
        Me.Btn_Done.TabStop = False
        Me.Btn_Done.Text = "Done"
        Me.Btn_Done.UseVisualStyleBackColor = False
        '
        'RecieptLines
        '
        Me.RecieptLines.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecieptLines.Location = New System.Drawing.Point(95, 89)
        Me.RecieptLines.Name = "RecieptLines"
        Me.RecieptLines.Size = New System.Drawing.Size(350, 274)
        Me.RecieptLines.TabIndex = 104
        '
        'RecieptTotals
        '
        Me.RecieptTotals.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecieptTotals.Location = New System.Drawing.Point(95, 370)
        Me.RecieptTotals.Name = "RecieptTotals"
        Me.RecieptTotals.Size = New System.Drawing.Size(350, 86)
        Me.RecieptTotals.TabIndex = 105
        '
        'FormReciept
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 459)
        Me.ControlBox = False
        Me.Controls.Add(Me.RecieptTotals)
        Me.Controls.Add(Me.RecieptLines)
        Me.Controls.Add(Me.Btn_Done)
        Me.Controls.Add(Me.PageNameLable)
        Me.Controls.Add(Me.HeaderText)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "FormReciept"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reciept"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderText As System.Windows.Forms.Label
    Friend WithEvents PageNameLable As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Btn_Done As System.Windows.Forms.Button
    Friend WithEvents RecieptLines As System.Windows.Forms.ListBox
    Friend WithEvents RecieptTotals As System.Windows.Forms.Label
End Class
