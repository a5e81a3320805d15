<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddStockForm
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
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Btn_AddStock = New System.Windows.Forms.Button()
        Me.Btn_Finished = New System.Windows.Forms.Button()
        Me.Btn_AddDrinks = New System.Windows.Forms.Button()
        Me.Btn_AddFood = New System.Windows.Forms.Button()
        Me.Btn_AddMisc = New System.Windows.Forms.Button()
        Me.ItemSelect = New System.Windows.Forms.ComboBox()
        Me.AddQuantity = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.PageNameLable.Size = New System.Drawing.Size(105, 24)
        Me.PageNameLable.TabIndex = 101
        Me.PageNameLable.Text = "Add Stock"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(448, 259)
        Me.ShapeContainer1.TabIndex = 102
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 95
        Me.LineShape2.X2 = 96
        Me.LineShape2.Y1 = 85
        Me.LineShape2.Y2 = 263
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 494
        Me.LineShape1.Y1 = 84
        Me.LineShape1.Y2 = 84
        '
        'Btn_AddStock
        '
        Me.Btn_AddStock.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_AddStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddStock.Location = New System.Drawing.Point(287, 197)
        Me.Btn_AddStock.Name = "Btn_AddStock"
        Me.Btn_AddStock.Size = New System.Drawing.Size(129, 38)
        Me.Btn_AddStock.TabIndex = 103
        Me.Btn_AddStock.TabStop = False
        Me.Btn_AddStock.Text = "Add Stock"
        Me.Btn_AddStock.UseVisualStyleBackColor = False
        '
        'Btn_Finished
        '
        Me.Btn_Finished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Finished.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Finished.Location = New System.Drawing.Point(3, 89)
        Me.Btn_Finished.Name = "Btn_Finished"
        Me.Btn_Finished.Size = New System.Drawing.Size(86, 167)
        Me.Btn_Finished.TabIndex = 104
        Me.Btn_Finished.TabStop = False
        Me.Btn_Finished.Text = "Done"
        Me.Btn_Finished.UseVisualStyleBackColor = False
        '
        'Btn_AddDrinks
        '
        Me.Btn_AddDrinks.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_AddDrinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddDrinks.Location = New System.Drawing.Point(169, 97)
        Me.Btn_AddDrinks.Name = "Btn_AddDrinks"
        Me.Btn_AddDrinks.Size = New System.Drawing.Size(59, 53)
        Me.Btn_AddDrinks.TabIndex = 105
        Me.Btn_AddDrinks.TabStop = False
        Me.Btn_AddDrinks.Text = "Drinks"
        Me.Btn_AddDrinks.UseVisualStyleBackColor = False
        '
        'Btn_AddFood
        '
        Me.Btn_AddFood.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_AddFood.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddFood.Location = New System.Drawing.Point(234, 97)
        Me.Btn_AddFood.Name = "Btn_AddFood"
        Me.Btn_AddFood.Size = New System.Drawing.Size(59, 53)
        Me.Btn_AddFood.TabIndex = 106
        Me.Btn_AddFood.TabStop = False
        Me.Btn_AddFood.Text = "Food"
        Me.Btn_AddFood.UseVisualStyleBackColor = False
        '
        'Btn_AddMisc
        '
        Me.Btn_AddMisc.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_AddMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddMisc.Location = New System.Drawing.Point(299, 97)
        Me.Btn_AddMisc.Name = "Btn_AddMisc"
        Me.Btn_AddMisc.Size = New System.Drawing.Size(59, 53)
        Me.Btn_AddMisc.TabIndex = 107
        Me.Btn_AddMisc.TabStop = False
        Me.Btn_AddMisc.Text = "Misc"
        Me.Btn_AddMisc.UseVisualStyleBackColor = False
        '
        'ItemSelect
        '
        Me.ItemSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemSelect.FormattingEnabled = True
        Me.ItemSelect.Location = New System.Drawing.Point(132, 165)
        Me.ItemSelect.Name = "ItemSelect"
        Me.ItemSelect.Size = New System.Drawing.Size(284, 26)
        Me.ItemSelect.TabIndex = 108
        '
        'AddQuantity
        '
        Me.AddQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddQuantity.Location = New System.Drawing.Point(197, 210)
        Me.AddQuantity.Name = "AddQuantity"
        Me.AddQuantity.Size = New System.Drawing.Size(65, 24)
        Me.AddQuantity.TabIndex = 109
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(129, 213)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Quantity"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(194, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 13)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "( for unlimited stock enter -1 )"
        '
        'AddStockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 259)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AddQuantity)
        Me.Controls.Add(Me.ItemSelect)
        Me.Controls.Add(Me.Btn_AddMisc)
        Me.Controls.Add(Me.Btn_AddFood)
        Me.Controls.Add(Me.Btn_AddDrinks)
        Me.Controls.Add(Me.Btn_Finished)
        Me.Controls.Add(Me.Btn_AddStock)
        Me.Controls.Add(Me.PageNameLable)
        Me.Controls.Add(Me.HeaderText)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximumSize = New System.Drawing.Size(464, 297)
        Me.MinimumSize = New System.Drawing.Size(464, 297)
        Me.Name = "AddStockForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Stock"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderText As System.Windows.Forms.Label
    Friend WithEvents PageNameLable As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Btn_AddStock As System.Windows.Forms.Button
    Friend WithEvents Btn_Finished As System.Windows.Forms.Button
    Friend WithEvents Btn_AddDrinks As System.Windows.Forms.Button
    Friend WithEvents Btn_AddFood As System.Windows.Forms.Button
    Friend WithEvents Btn_AddMisc As System.Windows.Forms.Button
    Friend WithEvents ItemSelect As System.Windows.Forms.ComboBox
    Friend WithEvents AddQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
