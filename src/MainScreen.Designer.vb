<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainScreen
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
        Me.Btn_ShutDown = New System.Windows.Forms.Button
        Me.HeaderText = New System.Windows.Forms.Label
        Me.VersionText = New System.Windows.Forms.Label
        Me.Btn_Drinks = New System.Windows.Forms.Button
        Me.Btn_Misc = New System.Windows.Forms.Button
        Me.Btn_Food = New System.Windows.Forms.Button
        Me.Btn_Clear = New System.Windows.Forms.Button
        Me.Btn_Void = New System.Windows.Forms.Button
        Me.Btn_Reciept = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TotalDrinks = New System.Windows.Forms.Label
        Me.TotalFood = New System.Windows.Forms.Label
        Me.TotalMisc = New System.Windows.Forms.Label
        Me.FullTotal = New System.Windows.Forms.Label
        Me.Btn_Add1 = New System.Windows.Forms.Button
        Me.Price1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Stock1 = New System.Windows.Forms.Label
        Me.Quantity1 = New System.Windows.Forms.Label
        Me.Cost1 = New System.Windows.Forms.Label
        Me.Btn_Add2 = New System.Windows.Forms.Button
        Me.Price2 = New System.Windows.Forms.Label
        Me.Btn_Add3 = New System.Windows.Forms.Button
        Me.Btn_Add4 = New System.Windows.Forms.Button
        Me.Btn_Add5 = New System.Windows.Forms.Button
        Me.Btn_Add6 = New System.Windows.Forms.Button
        Me.Btn_Add7 = New System.Windows.Forms.Button
        Me.Btn_Add8 = New System.Windows.Forms.Button
        Me.Btn_Add9 = New System.Windows.Forms.Button
        Me.Btn_Add10 = New System.Windows.Forms.Button
        Me.Btn_Add11 = New System.Windows.Forms.Button
        Me.Btn_Add12 = New System.Windows.Forms.Button
        Me.Btn_Add13 = New System.Windows.Forms.Button
        Me.Btn_Add14 = New System.Windows.Forms.Button
        Me.Btn_Add15 = New System.Windows.Forms.Button
        Me.Price3 = New System.Windows.Forms.Label
        Me.Price4 = New System.Windows.Forms.Label
        Me.Price5 = New System.Windows.Forms.Label
        Me.Price6 = New System.Windows.Forms.Label
        Me.Price7 = New System.Windows.Forms.Label
        Me.Price8 = New System.Windows.Forms.Label
        Me.Price9 = New System.Windows.Forms.Label
        Me.Price10 = New System.Windows.Forms.Label
        Me.Price11 = New System.Windows.Forms.Label
        Me.Price12 = New System.Windows.Forms.Label
        Me.Stock2 = New System.Windows.Forms.Label
        Me.Stock3 = New System.Windows.Forms.Label
        Me.Stock4 = New System.Windows.Forms.Label
        Me.Stock5 = New System.Windows.Forms.Label
        Me.Stock6 = New System.Windows.Forms.Label
        Me.Stock7 = New System.Windows.Forms.Label
        Me.Stock8 = New System.Windows.Forms.Label
        Me.Stock9 = New System.Windows.Forms.Label
        Me.Stock10 = New System.Windows.Forms.Label
        Me.Stock11 = New System.Windows.Forms.Label
        Me.Stock12 = New System.Windows.Forms.Label
        Me.Stock13 = New System.Windows.Forms.Label
        Me.Stock14 = New System.Windows.Forms.Label
        Me.Stock15 = New System.Windows.Forms.Label
        Me.Price13 = New System.Windows.Forms.Label
        Me.Price14 = New System.Windows.Forms.Label
        Me.Price15 = New System.Windows.Forms.Label
        Me.Quantity2 = New System.Windows.Forms.Label
        Me.Quantity3 = New System.Windows.Forms.Label
        Me.Quantity4 = New System.Windows.Forms.Label
        Me.Quantity5 = New System.Windows.Forms.Label
        Me.Quantity6 = New System.Windows.Forms.Label
        Me.Quantity7 = New System.Windows.Forms.Label
        Me.Quantity8 = New System.Windows.Forms.Label
        Me.Quantity9 = New System.Windows.Forms.Label
        Me.Quantity10 = New System.Windows.Forms.Label
        Me.Quantity11 = New System.Windows.Forms.Label
        Me.Quantity12 = New System.Windows.Forms.Label
        Me.Quantity13 = New System.Windows.Forms.Label
        Me.Quantity14 = New System.Windows.Forms.Label
        Me.Quantity15 = New System.Windows.Forms.Label
        Me.Cost2 = New System.Windows.Forms.Label
        Me.Cost3 = New System.Windows.Forms.Label
        Me.Cost4 = New System.Windows.Forms.Label
        Me.Cost5 = New System.Windows.Forms.Label
        Me.Cost6 = New System.Windows.Forms.Label
        Me.Cost7 = New System.Windows.Forms.Label
        Me.Cost8 = New System.Windows.Forms.Label
        Me.Cost9 = New System.Windows.Forms.Label
        Me.Cost10 = New System.Windows.Forms.Label
        Me.Cost11 = New System.Windows.Forms.Label
        Me.Cost12 = New System.Windows.Forms.Label
        Me.Cost13 = New System.Windows.Forms.Label
        Me.Cost14 = New System.Windows.Forms.Label
        Me.Cost15 = New System.Windows.Forms.Label
        Me.PageText = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Btn_AddStock = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Btn_ShutDown
        '
        Me.Btn_ShutDown.BackColor = System.Drawing.Color.Salmon
        Me.Btn_ShutDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ShutDown.Location = New System.Drawing.Point(12, 82)
        Me.Btn_ShutDown.Name = "Btn_ShutDown"
        Me.Btn_ShutDown.Size = New System.Drawing.Size(59, 53)
        Me.Btn_ShutDown.TabIndex = 0
        Me.Btn_ShutDown.TabStop = False
        Me.Btn_ShutDown.Text = "Shut Down"
        Me.Btn_ShutDown.UseVisualStyleBackColor = False
        '
        'HeaderText
        '
        Me.HeaderText.AutoSize = True
        Me.HeaderText.Font = New System.Drawing.Font("Forte", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderText.Location = New System.Drawing.Point(12, 0)
        Me.HeaderText.Name = "HeaderText"
        Me.HeaderText.Size = New System.Drawing.Size(284, 70)
        Me.HeaderText.TabIndex = 1
        Me.HeaderText.Text = "NightBar"
        '
        'VersionText
        '
        Me.VersionText.AutoSize = True
        Me.VersionText.BackColor = System.Drawing.Color.Gainsboro
        Me.VersionText.Font = New System.Drawing.Font("DigifaceWide", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VersionText.Location = New System.Drawing.Point(148, 61)
        Me.VersionText.Name = "VersionText"
        Me.VersionText.Size = New System.Drawing.Size(73, 18)
        Me.VersionText.TabIndex = 2
        Me.VersionText.Text = "Label2"
        '
        'Btn_Drinks
        '
        Me.Btn_Drinks.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Drinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Drinks.Location = New System.Drawing.Point(12, 160)
        Me.Btn_Drinks.Name = "Btn_Drinks"
        Me.Btn_Drinks.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Drinks.TabIndex = 3
        Me.Btn_Drinks.TabStop = False
        Me.Btn_Drinks.Text = "Drinks"
        Me.Btn_Drinks.UseVisualStyleBackColor = False
        '
        'Btn_Misc
        '
        Me.Btn_Misc.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Misc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Misc.Location = New System.Drawing.Point(12, 278)
        Me.Btn_Misc.Name = "Btn_Misc"
        Me.Btn_Misc.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Misc.TabIndex = 4
        Me.Btn_Misc.TabStop = False
        Me.Btn_Misc.Text = "Misc"
        Me.Btn_Misc.UseVisualStyleBackColor = False
        '
        'Btn_Food
        '
        Me.Btn_Food.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Food.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Food.Location = New System.Drawing.Point(12, 219)
        Me.Btn_Food.Name = "Btn_Food"
        Me.Btn_Food.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Food.TabIndex = 5
        Me.Btn_Food.TabStop = False
        Me.Btn_Food.Text = "Food"
        Me.Btn_Food.UseVisualStyleBackColor = False
        '
        'Btn_Clear
        '
        Me.Btn_Clear.BackColor = System.Drawing.Color.Wheat
        Me.Btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Clear.Location = New System.Drawing.Point(12, 483)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Clear.TabIndex = 6
        Me.Btn_Clear.TabStop = False
        Me.Btn_Clear.Text = "Clear Order"
        Me.Btn_Clear.UseVisualStyleBackColor = False
        '
        'Btn_Void
        '
        Me.Btn_Void.BackColor = System.Drawing.Color.LightYellow
        Me.Btn_Void.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Void.Location = New System.Drawing.Point(12, 424)
        Me.Btn_Void.Name = "Btn_Void"
        Me.Btn_Void.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Void.TabIndex = 7
        Me.Btn_Void.TabStop = False
        Me.Btn_Void.Text = "Void Item"
        Me.Btn_Void.UseVisualStyleBackColor = False
        '
        'Btn_Reciept
        '
        Me.Btn_Reciept.BackColor = System.Drawing.Color.PaleGreen
        Me.Btn_Reciept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reciept.Location = New System.Drawing.Point(12, 365)
        Me.Btn_Reciept.Name = "Btn_Reciept"
        Me.Btn_Reciept.Size = New System.Drawing.Size(59, 53)
        Me.Btn_Reciept.TabIndex = 8
        Me.Btn_Reciept.TabStop = False
        Me.Btn_Reciept.Text = "Reciept"
        Me.Btn_Reciept.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(365, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Total Drink"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(365, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Total Food"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(365, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Total Misc"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(394, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Total"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(366, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "---------------------------------------------------"
        '
        'TotalDrinks
        '
        Me.TotalDrinks.AutoSize = True
        Me.TotalDrinks.Font = New System.Drawing.Font("DigifaceWide", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDrinks.ForeColor = System.Drawing.Color.DarkBlue
        Me.TotalDrinks.Location = New System.Drawing.Point(456, 9)
        Me.TotalDrinks.Name = "TotalDrinks"
        Me.TotalDrinks.Size = New System.Drawing.Size(61, 20)
        Me.TotalDrinks.TabIndex = 13
        Me.TotalDrinks.Text = "£0.00"
        '
        'TotalFood
        '
        Me.TotalFood.AutoSize = True
        Me.TotalFood.Font = New System.Drawing.Font("DigifaceWide", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFood.ForeColor = System.Drawing.Color.DarkBlue
        Me.TotalFood.Location = New System.Drawing.Point(456, 29)
        Me.TotalFood.Name = "TotalFood"
        Me.TotalFood.Size = New System.Drawing.Size(61, 20)
        Me.TotalFood.TabIndex = 15
        Me.TotalFood.Text = "£0.00"
        '
        'TotalMisc
        '
        Me.TotalMisc.AutoSize = True
        Me.TotalMisc.Font = New System.Drawing.Font("DigifaceWide", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalMisc.ForeColor = System.Drawing.Color.DarkBlue
        Me.TotalMisc.Location = New System.Drawing.Point(456, 50)
        Me.TotalMisc.Name = "TotalMisc"
        Me.TotalMisc.Size = New System.Drawing.Size(61, 20)
        Me.TotalMisc.TabIndex = 17
        Me.TotalMisc.Text = "£0.00"
        '
        'FullTotal
        '
        Me.FullTotal.AutoSize = True
        Me.FullTotal.Font = New System.Drawing.Font("DigifaceWide", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullTotal.ForeColor = System.Drawing.Color.Black
        Me.FullTotal.Location = New System.Drawing.Point(456, 85)
        Me.FullTotal.Name = "FullTotal"
        Me.FullTotal.Size = New System.Drawing.Size(61, 20)
        Me.FullTotal.TabIndex = 19
        Me.FullTotal.Text = "£0.00"
        '
        'Btn_Add1
        '
        Me.Btn_Add1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add1.Location = New System.Drawing.Point(227, 156)
        Me.Btn_Add1.Name = "Btn_Add1"
        Me.Btn_Add1.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add1.TabIndex = 21
        Me.Btn_Add1.TabStop = False
        Me.Btn_Add1.Text = "item"
        Me.Btn_Add1.UseVisualStyleBackColor = False
        '
        'Price1
        '
        Me.Price1.AutoSize = True
        Me.Price1.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price1.Location = New System.Drawing.Point(451, 166)
        Me.Price1.Name = "Price1"
        Me.Price1.Size = New System.Drawing.Size(71, 23)
        Me.Price1.TabIndex = 22
        Me.Price1.Text = "£0.00"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(451, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 20)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Price "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(153, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 20)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "In Stock"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(558, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 20)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(650, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 20)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Cost "
        '
        'Stock1
        '
        Me.Stock1.AutoSize = True
        Me.Stock1.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock1.Location = New System.Drawing.Point(175, 166)
        Me.Stock1.Name = "Stock1"
        Me.Stock1.Size = New System.Drawing.Size(24, 23)
        Me.Stock1.TabIndex = 27
        Me.Stock1.Text = "0"
        '
        'Quantity1
        '
        Me.Quantity1.AutoSize = True
        Me.Quantity1.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity1.Location = New System.Drawing.Point(558, 166)
        Me.Quantity1.Name = "Quantity1"
        Me.Quantity1.Size = New System.Drawing.Size(24, 23)
        Me.Quantity1.TabIndex = 28
        Me.Quantity1.Text = "0"
        '
        'Cost1
        '
        Me.Cost1.AutoSize = True
        Me.Cost1.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost1.Location = New System.Drawing.Point(650, 166)
        Me.Cost1.Name = "Cost1"
        Me.Cost1.Size = New System.Drawing.Size(71, 23)
        Me.Cost1.TabIndex = 29
        Me.Cost1.Text = "£0.00"
        '
        'Btn_Add2
        '
        Me.Btn_Add2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add2.Location = New System.Drawing.Point(227, 195)
        Me.Btn_Add2.Name = "Btn_Add2"
        Me.Btn_Add2.Size = New System.Drawing.Size(218, 38)
        Me.Btn_Add2.TabIndex = 30
        Me.Btn_Add2.TabStop = False
        Me.Btn_Add2.Text = "item"
        Me.Btn_Add2.UseVisualStyleBackColor = False
        '
        'Price2
        '
        Me.Price2.AutoSize = True
        Me.Price2.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price2.Location = New System.Drawing.Point(451, 204)
        Me.Price2.Name = "Price2"
        Me.Price2.Size = New System.Drawing.Size(71, 23)
        Me.Price2.TabIndex = 31
        Me.Price2.Text = "£0.00"
        '
        'Btn_Add3
        '
        Me.Btn_Add3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add3.Location = New System.Drawing.Point(227, 232)
        Me.Btn_Add3.Name = "Btn_Add3"
        Me.Btn_Add3.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add3.TabIndex = 32
        Me.Btn_Add3.TabStop = False
        Me.Btn_Add3.Text = "item"
        Me.Btn_Add3.UseVisualStyleBackColor = False
        '
        'Btn_Add4
        '
        Me.Btn_Add4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add4.Location = New System.Drawing.Point(227, 270)
        Me.Btn_Add4.Name = "Btn_Add4"
        Me.Btn_Add4.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add4.TabIndex = 33
        Me.Btn_Add4.TabStop = False
        Me.Btn_Add4.Text = "item"
        Me.Btn_Add4.UseVisualStyleBackColor = False
        '
        'Btn_Add5
        '
        Me.Btn_Add5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add5.Location = New System.Drawing.Point(227, 309)
        Me.Btn_Add5.Name = "Btn_Add5"
        Me.Btn_Add5.Size = New System.Drawing.Size(218, 39)
        Me.Btn_Add5.TabIndex = 34
        Me.Btn_Add5.TabStop = False
        Me.Btn_Add5.Text = "item"
        Me.Btn_Add5.UseVisualStyleBackColor = False
        '
        'Btn_Add6
        '
        Me.Btn_Add6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add6.Location = New System.Drawing.Point(227, 347)
        Me.Btn_Add6.Name = "Btn_Add6"
        Me.Btn_Add6.Size = New System.Drawing.Size(218, 39)
        Me.Btn_Add6.TabIndex = 35
        Me.Btn_Add6.TabStop = False
        Me.Btn_Add6.Text = "item"
        Me.Btn_Add6.UseVisualStyleBackColor = False
        '
        'Btn_Add7
        '
        Me.Btn_Add7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add7.Location = New System.Drawing.Point(227, 385)
        Me.Btn_Add7.Name = "Btn_Add7"
        Me.Btn_Add7.Size = New System.Drawing.Size(218, 37)
        Me.Btn_Add7.TabIndex = 36
        Me.Btn_Add7.TabStop = False
        Me.Btn_Add7.Text = "item"
        Me.Btn_Add7.UseVisualStyleBackColor = False
        '
        'Btn_Add8
        '
        Me.Btn_Add8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add8.Location = New System.Drawing.Point(227, 421)
        Me.Btn_Add8.Name = "Btn_Add8"
        Me.Btn_Add8.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add8.TabIndex = 37
        Me.Btn_Add8.TabStop = False
        Me.Btn_Add8.Text = "item"
        Me.Btn_Add8.UseVisualStyleBackColor = False
        '
        'Btn_Add9
        '
        Me.Btn_Add9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add9.Location = New System.Drawing.Point(227, 460)
        Me.Btn_Add9.Name = "Btn_Add9"
        Me.Btn_Add9.Size = New System.Drawing.Size(218, 38)
        Me.Btn_Add9.TabIndex = 38
        Me.Btn_Add9.TabStop = False
        Me.Btn_Add9.Text = "item"
        Me.Btn_Add9.UseVisualStyleBackColor = False
        '
        'Btn_Add10
        '
        Me.Btn_Add10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add10.Location = New System.Drawing.Point(227, 497)
        Me.Btn_Add10.Name = "Btn_Add10"
        Me.Btn_Add10.Size = New System.Drawing.Size(218, 39)
        Me.Btn_Add10.TabIndex = 39
        Me.Btn_Add10.TabStop = False
        Me.Btn_Add10.Text = "item"
        Me.Btn_Add10.UseVisualStyleBackColor = False
        '
        'Btn_Add11
        '
        Me.Btn_Add11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add11.Location = New System.Drawing.Point(227, 535)
        Me.Btn_Add11.Name = "Btn_Add11"
        Me.Btn_Add11.Size = New System.Drawing.Size(218, 39)
        Me.Btn_Add11.TabIndex = 40
        Me.Btn_Add11.TabStop = False
        Me.Btn_Add11.Text = "item"
        Me.Btn_Add11.UseVisualStyleBackColor = False
        '
        'Btn_Add12
        '
        Me.Btn_Add12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add12.Location = New System.Drawing.Point(227, 573)
        Me.Btn_Add12.Name = "Btn_Add12"
        Me.Btn_Add12.Size = New System.Drawing.Size(218, 38)
        Me.Btn_Add12.TabIndex = 41
        Me.Btn_Add12.TabStop = False
        Me.Btn_Add12.Text = "item"
        Me.Btn_Add12.UseVisualStyleBackColor = False
        '
        'Btn_Add13
        '
        Me.Btn_Add13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add13.Location = New System.Drawing.Point(227, 610)
        Me.Btn_Add13.Name = "Btn_Add13"
        Me.Btn_Add13.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add13.TabIndex = 42
        Me.Btn_Add13.TabStop = False
        Me.Btn_Add13.Text = "item"
        Me.Btn_Add13.UseVisualStyleBackColor = False
        '
        'Btn_Add14
        '
        Me.Btn_Add14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add14.Location = New System.Drawing.Point(227, 649)
        Me.Btn_Add14.Name = "Btn_Add14"
        Me.Btn_Add14.Size = New System.Drawing.Size(218, 40)
        Me.Btn_Add14.TabIndex = 43
        Me.Btn_Add14.TabStop = False
        Me.Btn_Add14.Text = "item"
        Me.Btn_Add14.UseVisualStyleBackColor = False
        '
        'Btn_Add15
        '
        Me.Btn_Add15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_Add15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add15.Location = New System.Drawing.Point(227, 688)
        Me.Btn_Add15.Name = "Btn_Add15"
        Me.Btn_Add15.Size = New System.Drawing.Size(218, 37)
        Me.Btn_Add15.TabIndex = 44
        Me.Btn_Add15.TabStop = False
        Me.Btn_Add15.Text = "item"
        Me.Btn_Add15.UseVisualStyleBackColor = False
        '
        'Price3
        '
        Me.Price3.AutoSize = True
        Me.Price3.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price3.Location = New System.Drawing.Point(451, 242)
        Me.Price3.Name = "Price3"
        Me.Price3.Size = New System.Drawing.Size(71, 23)
        Me.Price3.TabIndex = 45
        Me.Price3.Text = "£0.00"
        '
        'Price4
        '
        Me.Price4.AutoSize = True
        Me.Price4.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price4.Location = New System.Drawing.Point(451, 280)
        Me.Price4.Name = "Price4"
        Me.Price4.Size = New System.Drawing.Size(71, 23)
        Me.Price4.TabIndex = 46
        Me.Price4.Text = "£0.00"
        '
        'Price5
        '
        Me.Price5.AutoSize = True
        Me.Price5.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price5.Location = New System.Drawing.Point(451, 318)
        Me.Price5.Name = "Price5"
        Me.Price5.Size = New System.Drawing.Size(71, 23)
        Me.Price5.TabIndex = 47
        Me.Price5.Text = "£0.00"
        '
        'Price6
        '
        Me.Price6.AutoSize = True
        Me.Price6.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price6.Location = New System.Drawing.Point(451, 356)
        Me.Price6.Name = "Price6"
        Me.Price6.Size = New System.Drawing.Size(71, 23)
        Me.Price6.TabIndex = 48
        Me.Price6.Text = "£0.00"
        '
        'Price7
        '
        Me.Price7.AutoSize = True
        Me.Price7.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price7.Location = New System.Drawing.Point(451, 394)
        Me.Price7.Name = "Price7"
        Me.Price7.Size = New System.Drawing.Size(71, 23)
        Me.Price7.TabIndex = 49
        Me.Price7.Text = "£0.00"
        '
        'Price8
        '
        Me.Price8.AutoSize = True
        Me.Price8.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price8.Location = New System.Drawing.Point(451, 430)
        Me.Price8.Name = "Price8"
        Me.Price8.Size = New System.Drawing.Size(71, 23)
        Me.Price8.TabIndex = 50
        Me.Price8.Text = "£0.00"
        '
        'Price9
        '
        Me.Price9.AutoSize = True
        Me.Price9.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price9.Location = New System.Drawing.Point(451, 468)
        Me.Price9.Name = "Price9"
        Me.Price9.Size = New System.Drawing.Size(71, 23)
        Me.Price9.TabIndex = 51
        Me.Price9.Text = "£0.00"
        '
        'Price10
        '
        Me.Price10.AutoSize = True
        Me.Price10.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price10.Location = New System.Drawing.Point(451, 506)
        Me.Price10.Name = "Price10"
        Me.Price10.Size = New System.Drawing.Size(71, 23)
        Me.Price10.TabIndex = 52
        Me.Price10.Text = "£0.00"
        '
        'Price11
        '
        Me.Price11.AutoSize = True
        Me.Price11.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price11.Location = New System.Drawing.Point(451, 544)
        Me.Price11.Name = "Price11"
        Me.Price11.Size = New System.Drawing.Size(71, 23)
        Me.Price11.TabIndex = 53
        Me.Price11.Text = "£0.00"
        '
        'Price12
        '
        Me.Price12.AutoSize = True
        Me.Price12.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price12.Location = New System.Drawing.Point(451, 582)
        Me.Price12.Name = "Price12"
        Me.Price12.Size = New System.Drawing.Size(71, 23)
        Me.Price12.TabIndex = 54
        Me.Price12.Text = "£0.00"
        '
        'Stock2
        '
        Me.Stock2.AutoSize = True
        Me.Stock2.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock2.Location = New System.Drawing.Point(175, 204)
        Me.Stock2.Name = "Stock2"
        Me.Stock2.Size = New System.Drawing.Size(24, 23)
        Me.Stock2.TabIndex = 55
        Me.Stock2.Text = "0"
        '
        'Stock3
        '
        Me.Stock3.AutoSize = True
        Me.Stock3.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock3.Location = New System.Drawing.Point(175, 242)
        Me.Stock3.Name = "Stock3"
        Me.Stock3.Size = New System.Drawing.Size(24, 23)
        Me.Stock3.TabIndex = 56
        Me.Stock3.Text = "0"
        '
        'Stock4
        '
        Me.Stock4.AutoSize = True
        Me.Stock4.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock4.Location = New System.Drawing.Point(175, 280)
        Me.Stock4.Name = "Stock4"
        Me.Stock4.Size = New System.Drawing.Size(24, 23)
        Me.Stock4.TabIndex = 57
        Me.Stock4.Text = "0"
        '
        'Stock5
        '
        Me.Stock5.AutoSize = True
        Me.Stock5.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock5.Location = New System.Drawing.Point(175, 318)
        Me.Stock5.Name = "Stock5"
        Me.Stock5.Size = New System.Drawing.Size(24, 23)
        Me.Stock5.TabIndex = 58
        Me.Stock5.Text = "0"
        '
        'Stock6
        '
        Me.Stock6.AutoSize = True
        Me.Stock6.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock6.Location = New System.Drawing.Point(175, 356)
        Me.Stock6.Name = "Stock6"
        Me.Stock6.Size = New System.Drawing.Size(24, 23)
        Me.Stock6.TabIndex = 59
        Me.Stock6.Text = "0"
        '
        'Stock7
        '
        Me.Stock7.AutoSize = True
        Me.Stock7.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock7.Location = New System.Drawing.Point(175, 394)
        Me.Stock7.Name = "Stock7"
        Me.Stock7.Size = New System.Drawing.Size(24, 23)
        Me.Stock7.TabIndex = 60
        Me.Stock7.Text = "0"
        '
        'Stock8
        '
        Me.Stock8.AutoSize = True
        Me.Stock8.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock8.Location = New System.Drawing.Point(175, 430)
        Me.Stock8.Name = "Stock8"
        Me.Stock8.Size = New System.Drawing.Size(24, 23)
        Me.Stock8.TabIndex = 61
        Me.Stock8.Text = "0"
        '
        'Stock9
        '
        Me.Stock9.AutoSize = True
        Me.Stock9.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock9.Location = New System.Drawing.Point(175, 468)
        Me.Stock9.Name = "Stock9"
        Me.Stock9.Size = New System.Drawing.Size(24, 23)
        Me.Stock9.TabIndex = 62
        Me.Stock9.Text = "0"
        '
        'Stock10
        '
        Me.Stock10.AutoSize = True
        Me.Stock10.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock10.Location = New System.Drawing.Point(175, 506)
        Me.Stock10.Name = "Stock10"
        Me.Stock10.Size = New System.Drawing.Size(24, 23)
        Me.Stock10.TabIndex = 63
        Me.Stock10.Text = "0"
        '
        'Stock11
        '
        Me.Stock11.AutoSize = True
        Me.Stock11.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock11.Location = New System.Drawing.Point(175, 544)
        Me.Stock11.Name = "Stock11"
        Me.Stock11.Size = New System.Drawing.Size(24, 23)
        Me.Stock11.TabIndex = 64
        Me.Stock11.Text = "0"
        '
        'Stock12
        '
        Me.Stock12.AutoSize = True
        Me.Stock12.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock12.Location = New System.Drawing.Point(175, 582)
        Me.Stock12.Name = "Stock12"
        Me.Stock12.Size = New System.Drawing.Size(24, 23)
        Me.Stock12.TabIndex = 65
        Me.Stock12.Text = "0"
        '
        'Stock13
        '
        Me.Stock13.AutoSize = True
        Me.Stock13.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock13.Location = New System.Drawing.Point(175, 620)
        Me.Stock13.Name = "Stock13"
        Me.Stock13.Size = New System.Drawing.Size(24, 23)
        Me.Stock13.TabIndex = 66
        Me.Stock13.Text = "0"
        '
        'Stock14
        '
        Me.Stock14.AutoSize = True
        Me.Stock14.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock14.Location = New System.Drawing.Point(175, 658)
        Me.Stock14.Name = "Stock14"
        Me.Stock14.Size = New System.Drawing.Size(24, 23)
        Me.Stock14.TabIndex = 67
        Me.Stock14.Text = "0"
        '
        'Stock15
        '
        Me.Stock15.AutoSize = True
        Me.Stock15.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock15.Location = New System.Drawing.Point(175, 696)
        Me.Stock15.Name = "Stock15"
        Me.Stock15.Size = New System.Drawing.Size(24, 23)
        Me.Stock15.TabIndex = 68
        Me.Stock15.Text = "0"
        '
        'Price13
        '
        Me.Price13.AutoSize = True
        Me.Price13.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price13.Location = New System.Drawing.Point(451, 620)
        Me.Price13.Name = "Price13"
        Me.Price13.Size = New System.Drawing.Size(71, 23)
        Me.Price13.TabIndex = 69
        Me.Price13.Text = "£0.00"
        '
        'Price14
        '
        Me.Price14.AutoSize = True
        Me.Price14.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price14.Location = New System.Drawing.Point(451, 658)
        Me.Price14.Name = "Price14"
        Me.Price14.Size = New System.Drawing.Size(71, 23)
        Me.Price14.TabIndex = 70
        Me.Price14.Text = "£0.00"
        '
        'Price15
        '
        Me.Price15.AutoSize = True
        Me.Price15.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price15.Location = New System.Drawing.Point(451, 696)
        Me.Price15.Name = "Price15"
        Me.Price15.Size = New System.Drawing.Size(71, 23)
        Me.Price15.TabIndex = 71
        Me.Price15.Text = "£0.00"
        '
        'Quantity2
        '
        Me.Quantity2.AutoSize = True
        Me.Quantity2.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity2.Location = New System.Drawing.Point(558, 204)
        Me.Quantity2.Name = "Quantity2"
        Me.Quantity2.Size = New System.Drawing.Size(24, 23)
        Me.Quantity2.TabIndex = 72
        Me.Quantity2.Text = "0"
        '
        'Quantity3
        '
        Me.Quantity3.AutoSize = True
        Me.Quantity3.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity3.Location = New System.Drawing.Point(558, 242)
        Me.Quantity3.Name = "Quantity3"
        Me.Quantity3.Size = New System.Drawing.Size(24, 23)
        Me.Quantity3.TabIndex = 73
        Me.Quantity3.Text = "0"
        '
        'Quantity4
        '
        Me.Quantity4.AutoSize = True
        Me.Quantity4.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity4.Location = New System.Drawing.Point(558, 280)
        Me.Quantity4.Name = "Quantity4"
        Me.Quantity4.Size = New System.Drawing.Size(24, 23)
        Me.Quantity4.TabIndex = 74
        Me.Quantity4.Text = "0"
        '
        'Quantity5
        '
        Me.Quantity5.AutoSize = True
        Me.Quantity5.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity5.Location = New System.Drawing.Point(558, 318)
        Me.Quantity5.Name = "Quantity5"
        Me.Quantity5.Size = New System.Drawing.Size(24, 23)
        Me.Quantity5.TabIndex = 75
        Me.Quantity5.Text = "0"
        '
        'Quantity6
        '
        Me.Quantity6.AutoSize = True
        Me.Quantity6.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity6.Location = New System.Drawing.Point(558, 356)
        Me.Quantity6.Name = "Quantity6"
        Me.Quantity6.Size = New System.Drawing.Size(24, 23)
        Me.Quantity6.TabIndex = 76
        Me.Quantity6.Text = "0"
        '
        'Quantity7
        '
        Me.Quantity7.AutoSize = True
        Me.Quantity7.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity7.Location = New System.Drawing.Point(558, 394)
        Me.Quantity7.Name = "Quantity7"
        Me.Quantity7.Size = New System.Drawing.Size(24, 23)
        Me.Quantity7.TabIndex = 77
        Me.Quantity7.Text = "0"
        '
        'Quantity8
        '
        Me.Quantity8.AutoSize = True
        Me.Quantity8.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity8.Location = New System.Drawing.Point(558, 430)
        Me.Quantity8.Name = "Quantity8"
        Me.Quantity8.Size = New System.Drawing.Size(24, 23)
        Me.Quantity8.TabIndex = 78
        Me.Quantity8.Text = "0"
        '
        'Quantity9
        '
        Me.Quantity9.AutoSize = True
        Me.Quantity9.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity9.Location = New System.Drawing.Point(558, 468)
        Me.Quantity9.Name = "Quantity9"
        Me.Quantity9.Size = New System.Drawing.Size(24, 23)
        Me.Quantity9.TabIndex = 79
        Me.Quantity9.Text = "0"
        '
        'Quantity10
        '
        Me.Quantity10.AutoSize = True
        Me.Quantity10.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity10.Location = New System.Drawing.Point(558, 506)
        Me.Quantity10.Name = "Quantity10"
        Me.Quantity10.Size = New System.Drawing.Size(24, 23)
        Me.Quantity10.TabIndex = 80
        Me.Quantity10.Text = "0"
        '
        'Quantity11
        '
        Me.Quantity11.AutoSize = True
        Me.Quantity11.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity11.Location = New System.Drawing.Point(558, 544)
        Me.Quantity11.Name = "Quantity11"
        Me.Quantity11.Size = New System.Drawing.Size(24, 23)
        Me.Quantity11.TabIndex = 81
        Me.Quantity11.Text = "0"
        '
        'Quantity12
        '
        Me.Quantity12.AutoSize = True
        Me.Quantity12.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity12.Location = New System.Drawing.Point(558, 582)
        Me.Quantity12.Name = "Quantity12"
        Me.Quantity12.Size = New System.Drawing.Size(24, 23)
        Me.Quantity12.TabIndex = 82
        Me.Quantity12.Text = "0"
        '
        'Quantity13
        '
        Me.Quantity13.AutoSize = True
        Me.Quantity13.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity13.Location = New System.Drawing.Point(558, 620)
        Me.Quantity13.Name = "Quantity13"
        Me.Quantity13.Size = New System.Drawing.Size(24, 23)
        Me.Quantity13.TabIndex = 83
        Me.Quantity13.Text = "0"
        '
        'Quantity14
        '
        Me.Quantity14.AutoSize = True
        Me.Quantity14.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity14.Location = New System.Drawing.Point(558, 658)
        Me.Quantity14.Name = "Quantity14"
        Me.Quantity14.Size = New System.Drawing.Size(24, 23)
        Me.Quantity14.TabIndex = 84
        Me.Quantity14.Text = "0"
        '
        'Quantity15
        '
        Me.Quantity15.AutoSize = True
        Me.Quantity15.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantity15.Location = New System.Drawing.Point(558, 696)
        Me.Quantity15.Name = "Quantity15"
        Me.Quantity15.Size = New System.Drawing.Size(24, 23)
        Me.Quantity15.TabIndex = 85
        Me.Quantity15.Text = "0"
        '
        'Cost2
        '
        Me.Cost2.AutoSize = True
        Me.Cost2.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost2.Location = New System.Drawing.Point(650, 204)
        Me.Cost2.Name = "Cost2"
        Me.Cost2.Size = New System.Drawing.Size(71, 23)
        Me.Cost2.TabIndex = 86
        Me.Cost2.Text = "£0.00"
        '
        'Cost3
        '
        Me.Cost3.AutoSize = True
        Me.Cost3.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost3.Location = New System.Drawing.Point(650, 242)
        Me.Cost3.Name = "Cost3"
        Me.Cost3.Size = New System.Drawing.Size(71, 23)
        Me.Cost3.TabIndex = 87
        Me.Cost3.Text = "£0.00"
        '
        'Cost4
        '
        Me.Cost4.AutoSize = True
        Me.Cost4.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost4.Location = New System.Drawing.Point(650, 280)
        Me.Cost4.Name = "Cost4"
        Me.Cost4.Size = New System.Drawing.Size(71, 23)
        Me.Cost4.TabIndex = 88
        Me.Cost4.Text = "£0.00"
        '
        'Cost5
        '
        Me.Cost5.AutoSize = True
        Me.Cost5.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost5.Location = New System.Drawing.Point(650, 318)
        Me.Cost5.Name = "Cost5"
        Me.Cost5.Size = New System.Drawing.Size(71, 23)
        Me.Cost5.TabIndex = 89
        Me.Cost5.Text = "£0.00"
        '
        'Cost6
        '
        Me.Cost6.AutoSize = True
        Me.Cost6.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost6.Location = New System.Drawing.Point(650, 356)
        Me.Cost6.Name = "Cost6"
        Me.Cost6.Size = New System.Drawing.Size(71, 23)
        Me.Cost6.TabIndex = 90
        Me.Cost6.Text = "£0.00"
        '
        'Cost7
        '
        Me.Cost7.AutoSize = True
        Me.Cost7.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost7.Location = New System.Drawing.Point(650, 394)
        Me.Cost7.Name = "Cost7"
        Me.Cost7.Size = New System.Drawing.Size(71, 23)
        Me.Cost7.TabIndex = 91
        Me.Cost7.Text = "£0.00"
        '
        'Cost8
        '
        Me.Cost8.AutoSize = True
        Me.Cost8.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost8.Location = New System.Drawing.Point(650, 430)
        Me.Cost8.Name = "Cost8"
        Me.Cost8.Size = New System.Drawing.Size(71, 23)
        Me.Cost8.TabIndex = 92
        Me.Cost8.Text = "£0.00"
        '
        'Cost9
        '
        Me.Cost9.AutoSize = True
        Me.Cost9.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost9.Location = New System.Drawing.Point(650, 468)
        Me.Cost9.Name = "Cost9"
        Me.Cost9.Size = New System.Drawing.Size(71, 23)
        Me.Cost9.TabIndex = 93
        Me.Cost9.Text = "£0.00"
        '
        'Cost10
        '
        Me.Cost10.AutoSize = True
        Me.Cost10.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost10.Location = New System.Drawing.Point(650, 506)
        Me.Cost10.Name = "Cost10"
        Me.Cost10.Size = New System.Drawing.Size(71, 23)
        Me.Cost10.TabIndex = 94
        Me.Cost10.Text = "£0.00"
        '
        'Cost11
        '
        Me.Cost11.AutoSize = True
        Me.Cost11.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost11.Location = New System.Drawing.Point(650, 544)
        Me.Cost11.Name = "Cost11"
        Me.Cost11.Size = New System.Drawing.Size(71, 23)
        Me.Cost11.TabIndex = 95
        Me.Cost11.Text = "£0.00"
        '
        'Cost12
        '
        Me.Cost12.AutoSize = True
        Me.Cost12.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost12.Location = New System.Drawing.Point(650, 582)
        Me.Cost12.Name = "Cost12"
        Me.Cost12.Size = New System.Drawing.Size(71, 23)
        Me.Cost12.TabIndex = 96
        Me.Cost12.Text = "£0.00"
        '
        'Cost13
        '
        Me.Cost13.AutoSize = True
        Me.Cost13.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost13.Location = New System.Drawing.Point(650, 620)
        Me.Cost13.Name = "Cost13"
        Me.Cost13.Size = New System.Drawing.Size(71, 23)
        Me.Cost13.TabIndex = 97
        Me.Cost13.Text = "£0.00"
        '
        'Cost14
        '
        Me.Cost14.AutoSize = True
        Me.Cost14.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost14.Location = New System.Drawing.Point(650, 658)
        Me.Cost14.Name = "Cost14"
        Me.Cost14.Size = New System.Drawing.Size(71, 23)
        Me.Cost14.TabIndex = 98
        Me.Cost14.Text = "£0.00"
        '
        'Cost15
        '
        Me.Cost15.AutoSize = True
        Me.Cost15.Font = New System.Drawing.Font("DigifaceWide", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost15.Location = New System.Drawing.Point(650, 696)
        Me.Cost15.Name = "Cost15"
        Me.Cost15.Size = New System.Drawing.Size(71, 23)
        Me.Cost15.TabIndex = 99
        Me.Cost15.Text = "£0.00"
        '
        'PageText
        '
        Me.PageText.AutoSize = True
        Me.PageText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageText.Location = New System.Drawing.Point(96, 95)
        Me.PageText.Name = "PageText"
        Me.PageText.Size = New System.Drawing.Size(127, 24)
        Me.PageText.TabIndex = 100
        Me.PageText.Text = "Drinks Menu"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape2, Me.LineShape1, Me.LineShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1008, 730)
        Me.ShapeContainer1.TabIndex = 101
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 147
        Me.LineShape16.X2 = 732
        Me.LineShape16.Y1 = 724
        Me.LineShape16.Y2 = 724
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 148
        Me.LineShape15.X2 = 733
        Me.LineShape15.Y1 = 688
        Me.LineShape15.Y2 = 688
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 148
        Me.LineShape14.X2 = 733
        Me.LineShape14.Y1 = 649
        Me.LineShape14.Y2 = 649
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 148
        Me.LineShape13.X2 = 733
        Me.LineShape13.Y1 = 610
        Me.LineShape13.Y2 = 610
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 147
        Me.LineShape12.X2 = 732
        Me.LineShape12.Y1 = 573
        Me.LineShape12.Y2 = 573
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 147
        Me.LineShape11.X2 = 732
        Me.LineShape11.Y1 = 535
        Me.LineShape11.Y2 = 535
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 147
        Me.LineShape10.X2 = 732
        Me.LineShape10.Y1 = 497
        Me.LineShape10.Y2 = 497
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 148
        Me.LineShape9.X2 = 733
        Me.LineShape9.Y1 = 460
        Me.LineShape9.Y2 = 460
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 147
        Me.LineShape8.X2 = 732
        Me.LineShape8.Y1 = 421
        Me.LineShape8.Y2 = 421
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 148
        Me.LineShape7.X2 = 733
        Me.LineShape7.Y1 = 385
        Me.LineShape7.Y2 = 385
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 147
        Me.LineShape6.X2 = 732
        Me.LineShape6.Y1 = 346
        Me.LineShape6.Y2 = 346
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 147
        Me.LineShape5.X2 = 732
        Me.LineShape5.Y1 = 309
        Me.LineShape5.Y2 = 309
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 147
        Me.LineShape4.X2 = 732
        Me.LineShape4.Y1 = 271
        Me.LineShape4.Y2 = 271
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 147
        Me.LineShape2.X2 = 732
        Me.LineShape2.Y1 = 231
        Me.LineShape2.Y2 = 231
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 148
        Me.LineShape1.X2 = 733
        Me.LineShape1.Y1 = 195
        Me.LineShape1.Y2 = 195
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 147
        Me.LineShape3.X2 = 732
        Me.LineShape3.Y1 = 156
        Me.LineShape3.Y2 = 156
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.MistyRose
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.FillGradientColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.Location = New System.Drawing.Point(647, 62)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.SelectionColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.Size = New System.Drawing.Size(75, 23)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.Location = New System.Drawing.Point(647, 35)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.SelectionColor = System.Drawing.SystemColors.Control
        Me.RectangleShape1.Size = New System.Drawing.Size(75, 23)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(729, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 20)
        Me.Label14.TabIndex = 102
        Me.Label14.Text = "In stock"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(729, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 20)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Out of Stock"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(666, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(137, 20)
        Me.Label16.TabIndex = 104
        Me.Label16.Text = "Button Colour Key"
        '
        'Btn_AddStock
        '
        Me.Btn_AddStock.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Btn_AddStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddStock.Location = New System.Drawing.Point(12, 569)
        Me.Btn_AddStock.Name = "Btn_AddStock"
        Me.Btn_AddStock.Size = New System.Drawing.Size(59, 53)
        Me.Btn_AddStock.TabIndex = 105
        Me.Btn_AddStock.TabStop = False
        Me.Btn_AddStock.Text = "Add Stock"
        Me.Btn_AddStock.UseVisualStyleBackColor = False
        '
        'MainScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_AddStock)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PageText)
        Me.Controls.Add(Me.Cost15)
        Me.Controls.Add(Me.Cost14)
        Me.Controls.Add(Me.Cost13)
        Me.Controls.Add(Me.Cost12)
        Me.Controls.Add(Me.Cost11)
        Me.Controls.Add(Me.Cost10)
        Me.Controls.Add(Me.Cost9)
        Me.Controls.Add(Me.Cost8)
        Me.Controls.Add(Me.Cost7)
        Me.Controls.Add(Me.Cost6)
        Me.Controls.Add(Me.Cost5)
        Me.Controls.Add(Me.Cost4)
        Me.Controls.Add(Me.Cost3)
        Me.Controls.Add(Me.Cost2)
        Me.Controls.Add(Me.Quantity15)
        Me.Controls.Add(Me.Quantity14)
        Me.Controls.Add(Me.Quantity13)
        Me.Controls.Add(Me.Quantity12)
        Me.Controls.Add(Me.Quantity11)
        Me.Controls.Add(Me.Quantity10)
        Me.Controls.Add(Me.Quantity9)
        Me.Controls.Add(Me.Quantity8)
        Me.Controls.Add(Me.Quantity7)
        Me.Controls.Add(Me.Quantity6)
        Me.Controls.Add(Me.Quantity5)
        Me.Controls.Add(Me.Quantity4)
        Me.Controls.Add(Me.Quantity3)
        Me.Controls.Add(Me.Quantity2)
        Me.Controls.Add(Me.Price15)
        Me.Controls.Add(Me.Price14)
        Me.Controls.Add(Me.Price13)
        Me.Controls.Add(Me.Stock15)
        Me.Controls.Add(Me.Stock14)
        Me.Controls.Add(Me.Stock13)
        Me.Controls.Add(Me.Stock12)
        Me.Controls.Add(Me.Stock11)
        Me.Controls.Add(Me.Stock10)
        Me.Controls.Add(Me.Stock9)
        Me.Controls.Add(Me.Stock8)
        Me.Controls.Add(Me.Stock7)
        Me.Controls.Add(Me.Stock6)
        Me.Controls.Add(Me.Stock5)
        Me.Controls.Add(Me.Stock4)
        Me.Controls.Add(Me.Stock3)
        Me.Controls.Add(Me.Stock2)
        Me.Controls.Add(Me.Price12)
        Me.Controls.Add(Me.Price11)
        Me.Controls.Add(Me.Price10)
        Me.Controls.Add(Me.Price9)
        Me.Controls.Add(Me.Price8)
        Me.Controls.Add(Me.Price7)
        Me.Controls.Add(Me.Price6)
        Me.Controls.Add(Me.Price5)
        Me.Controls.Add(Me.Price4)
        Me.Controls.Add(Me.Price3)
        Me.Controls.Add(Me.Btn_Add15)
        Me.Controls.Add(Me.Btn_Add14)
        Me.Controls.Add(Me.Btn_Add13)
        Me.Controls.Add(Me.Btn_Add12)
        Me.Controls.Add(Me.Btn_Add11)
        Me.Controls.Add(Me.Btn_Add10)
        Me.Controls.Add(Me.Btn_Add9)
        Me.Controls.Add(Me.Btn_Add8)
        Me.Controls.Add(Me.Btn_Add7)
        Me.Controls.Add(Me.Btn_Add6)
        Me.Controls.Add(Me.Btn_Add5)
        Me.Controls.Add(Me.Btn_Add4)
        Me.Controls.Add(Me.Btn_Add3)
        Me.Controls.Add(Me.Price2)
        Me.Controls.Add(Me.Btn_Add2)
        Me.Controls.Add(Me.Cost1)
        Me.Controls.Add(Me.Quantity1)
        Me.Controls.Add(Me.Stock1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Price1)
        Me.Controls.Add(Me.Btn_Add1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.FullTotal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TotalMisc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TotalFood)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TotalDrinks)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_Reciept)
        Me.Controls.Add(Me.Btn_Void)
        Me.Controls.Add(Me.Btn_Clear)
        Me.Controls.Add(Me.Btn_Food)
        Me.Controls.Add(Me.Btn_Misc)
        Me.Controls.Add(Me.Btn_Drinks)
        Me.Controls.Add(Me.VersionText)
        Me.Controls.Add(Me.HeaderText)
        Me.Controls.Add(Me.Btn_ShutDown)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainScreen"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NightBar"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_ShutDown As System.Windows.Forms.Button
    Friend WithEvents HeaderText As System.Windows.Forms.Label
    Friend WithEvents VersionText As System.Windows.Forms.Label
    Friend WithEvents Btn_Drinks As System.Windows.Forms.Button
    Friend WithEvents Btn_Misc As System.Windows.Forms.Button
    Friend WithEvents Btn_Food As System.Windows.Forms.Button
    Friend WithEvents Btn_Clear As System.Windows.Forms.Button
    Friend WithEvents Btn_Void As System.Windows.Forms.Button
    Friend WithEvents Btn_Reciept As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TotalDrinks As System.Windows.Forms.Label
    Friend WithEvents TotalFood As System.Windows.Forms.Label
    Friend WithEvents TotalMisc As System.Windows.Forms.Label
    Friend WithEvents FullTotal As System.Windows.Forms.Label
    Friend WithEvents Btn_Add1 As System.Windows.Forms.Button
    Friend WithEvents Price1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Stock1 As System.Windows.Forms.Label
    Friend WithEvents Quantity1 As System.Windows.Forms.Label
    Friend WithEvents Cost1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Add2 As System.Windows.Forms.Button
    Friend WithEvents Price2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Add3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add4 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add5 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add6 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add7 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add8 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add9 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add10 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add11 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add12 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add13 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add14 As System.Windows.Forms.Button
    Friend WithEvents Btn_Add15 As System.Windows.Forms.Button
    Friend WithEvents Price3 As System.Windows.Forms.Label
    Friend WithEvents Price4 As System.Windows.Forms.Label
    Friend WithEvents Price5 As System.Windows.Forms.Label
    Friend WithEvents Price6 As System.Windows.Forms.Label
    Friend WithEvents Price7 As System.Windows.Forms.Label
    Friend WithEvents Price8 As System.Windows.Forms.Label
    Friend WithEvents Price9 As System.Windows.Forms.Label
    Friend WithEvents Price10 As System.Windows.Forms.Label
    Friend WithEvents Price11 As System.Windows.Forms.Label
    Friend WithEvents Price12 As System.Windows.Forms.Label
    Friend WithEvents Stock2 As System.Windows.Forms.Label
    Friend WithEvents Stock3 As System.Windows.Forms.Label
    Friend WithEvents Stock4 As System.Windows.Forms.Label
    Friend WithEvents Stock5 As System.Windows.Forms.Label
    Friend WithEvents Stock6 As System.Windows.Forms.Label
    Friend WithEvents Stock7 As System.Windows.Forms.Label
    Friend WithEvents Stock8 As System.Windows.Forms.Label
    Friend WithEvents Stock9 As System.Windows.Forms.Label
    Friend WithEvents Stock10 As System.Windows.Forms.Label
    Friend WithEvents Stock11 As System.Windows.Forms.Label
    Friend WithEvents Stock12 As System.Windows.Forms.Label
    Friend WithEvents Stock13 As System.Windows.Forms.Label
    Friend WithEvents Stock14 As System.Windows.Forms.Label
    Friend WithEvents Stock15 As System.Windows.Forms.Label
    Friend WithEvents Price13 As System.Windows.Forms.Label
    Friend WithEvents Price14 As System.Windows.Forms.Label
    Friend WithEvents Price15 As System.Windows.Forms.Label
    Friend WithEvents Quantity2 As System.Windows.Forms.Label
    Friend WithEvents Quantity3 As System.Windows.Forms.Label
    Friend WithEvents Quantity4 As System.Windows.Forms.Label
    Friend WithEvents Quantity5 As System.Windows.Forms.Label
    Friend WithEvents Quantity6 As System.Windows.Forms.Label
    Friend WithEvents Quantity7 As System.Windows.Forms.Label
    Friend WithEvents Quantity8 As System.Windows.Forms.Label
    Friend WithEvents Quantity9 As System.Windows.Forms.Label
    Friend WithEvents Quantity10 As System.Windows.Forms.Label
    Friend WithEvents Quantity11 As System.Windows.Forms.Label
    Friend WithEvents Quantity12 As System.Windows.Forms.Label
    Friend WithEvents Quantity13 As System.Windows.Forms.Label
    Friend WithEvents Quantity14 As System.Windows.Forms.Label
    Friend WithEvents Quantity15 As System.Windows.Forms.Label
    Friend WithEvents Cost2 As System.Windows.Forms.Label
    Friend WithEvents Cost3 As System.Windows.Forms.Label
    Friend WithEvents Cost4 As System.Windows.Forms.Label
    Friend WithEvents Cost5 As System.Windows.Forms.Label
    Friend WithEvents Cost6 As System.Windows.Forms.Label
    Friend WithEvents Cost7 As System.Windows.Forms.Label
    Friend WithEvents Cost8 As System.Windows.Forms.Label
    Friend WithEvents Cost9 As System.Windows.Forms.Label
    Friend WithEvents Cost10 As System.Windows.Forms.Label
    Friend WithEvents Cost11 As System.Windows.Forms.Label
    Friend WithEvents Cost12 As System.Windows.Forms.Label
    Friend WithEvents Cost13 As System.Windows.Forms.Label
    Friend WithEvents Cost14 As System.Windows.Forms.Label
    Friend WithEvents Cost15 As System.Windows.Forms.Label
    Friend WithEvents PageText As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Btn_AddStock As System.Windows.Forms.Button
End Class
