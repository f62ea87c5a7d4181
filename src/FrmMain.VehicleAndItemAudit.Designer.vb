Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim StyleFormatCondition22 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        '
        'LabelControl87
        '
        Me.LabelControl87.TabIndex = 80
        Me.LabelControl87.Text = "Vehicle Type"
        '
        'textvehicleprice
        '
        Me.textvehicleprice.Location = New System.Drawing.Point(187, 178)
        Me.textvehicleprice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleprice.Name = "textvehicleprice"
        Me.textvehicleprice.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleprice.Properties.Appearance.Options.UseFont = True
        Me.textvehicleprice.Properties.Mask.EditMask = "c"
        Me.textvehicleprice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textvehicleprice.Size = New System.Drawing.Size(90, 26)
        Me.textvehicleprice.StyleController = Me.StyleController1
        Me.textvehicleprice.TabIndex = 4
        Me.textvehicleprice.ToolTip = "Double click here to display search screen"
        '
        'cbo_cat_vehicletype
        '
        Me.cbo_cat_vehicletype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbo_cat_vehicletype.EditValue = "UND"
        Me.cbo_cat_vehicletype.Location = New System.Drawing.Point(187, 405)
        Me.cbo_cat_vehicletype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_vehicletype.Name = "cbo_cat_vehicletype"
        Me.cbo_cat_vehicletype.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_vehicletype.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_vehicletype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbo_cat_vehicletype.Properties.NullText = ""
        Me.cbo_cat_vehicletype.Size = New System.Drawing.Size(322, 26)
        Me.cbo_cat_vehicletype.StyleController = Me.StyleController1
        Me.cbo_cat_vehicletype.TabIndex = 10
        Me.cbo_cat_vehicletype.ToolTip = "Vessel on which the goods were shipped"
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl86.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Appearance.Options.UseForeColor = True
        Me.LabelControl86.Location = New System.Drawing.Point(29, 178)
        Me.LabelControl86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(93, 18)
        Me.LabelControl86.TabIndex = 79
        Me.LabelControl86.Text = "Vehicle Price"
        '
        'textvehiclevin
        '
        Me.textvehiclevin.Location = New System.Drawing.Point(187, 31)
        Me.textvehiclevin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclevin.Name = "textvehiclevin"
        Me.textvehiclevin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclevin.Properties.Appearance.Options.UseFont = True
        Me.textvehiclevin.Size = New System.Drawing.Size(322, 26)
        Me.textvehiclevin.StyleController = Me.StyleController1
        Me.textvehiclevin.TabIndex = 0
        Me.textvehiclevin.ToolTip = "Double click here to display search screen"
        '
        'LabelControl66
        '
        Me.LabelControl66.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl66.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseForeColor = True
        Me.LabelControl66.Location = New System.Drawing.Point(16, -1979)
        Me.LabelControl66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl66.TabIndex = 64
        Me.LabelControl66.Text = "VIN/Serial Number"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseForeColor = True
        Me.LabelControl68.Location = New System.Drawing.Point(31, 105)
        Me.LabelControl68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(111, 18)
        Me.LabelControl68.TabIndex = 66
        Me.LabelControl68.Text = "Color of Vehicle"
        '
        'textvehiclemake
        '
        Me.textvehiclemake.Location = New System.Drawing.Point(187, 68)
        Me.textvehiclemake.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclemake.Name = "textvehiclemake"
        Me.textvehiclemake.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclemake.Properties.Appearance.Options.UseFont = True
        Me.textvehiclemake.Size = New System.Drawing.Size(322, 26)
        Me.textvehiclemake.StyleController = Me.StyleController1
        Me.textvehiclemake.TabIndex = 1
        Me.textvehiclemake.ToolTip = "Double click here to display search screen"
        '
        'LabelControl67
        '
        Me.LabelControl67.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseForeColor = True
        Me.LabelControl67.Location = New System.Drawing.Point(20, -1894)
        Me.LabelControl67.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl67.TabIndex = 65
        Me.LabelControl67.Text = "Make of Vehicle"
        '
        'textvehiclecolor
        '
        Me.textvehiclecolor.Location = New System.Drawing.Point(187, 105)
        Me.textvehiclecolor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclecolor.Name = "textvehiclecolor"
        Me.textvehiclecolor.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclecolor.Properties.Appearance.Options.UseFont = True
        Me.textvehiclecolor.Size = New System.Drawing.Size(322, 26)
        Me.textvehiclecolor.StyleController = Me.StyleController1
        Me.textvehiclecolor.TabIndex = 2
        Me.textvehiclecolor.ToolTip = "Double click here to display search screen"
        '
        'LabelControl84
        '
        Me.LabelControl84.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Appearance.Options.UseForeColor = True
        Me.LabelControl84.Location = New System.Drawing.Point(498, -1686)
        Me.LabelControl84.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl84.TabIndex = 74
        Me.LabelControl84.Text = "License  #"
        '
        'textvehicleLicense
        '
        Me.textvehicleLicense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textvehicleLicense.Location = New System.Drawing.Point(187, 513)
        Me.textvehicleLicense.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleLicense.Name = "textvehicleLicense"
        Me.textvehicleLicense.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleLicense.Properties.Appearance.Options.UseFont = True
        Me.textvehicleLicense.Size = New System.Drawing.Size(261, 26)
        Me.textvehicleLicense.StyleController = Me.StyleController1
        Me.textvehicleLicense.TabIndex = 13
        Me.textvehicleLicense.ToolTip = "Double click here to display search screen"
        '
        'LabelControl69
        '
        Me.LabelControl69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseForeColor = True
        Me.LabelControl69.Location = New System.Drawing.Point(20, -1862)
        Me.LabelControl69.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl69.TabIndex = 67
        Me.LabelControl69.Text = "Color of Vehicle"
        '
        'textvehicleyear
        '
        Me.textvehicleyear.Location = New System.Drawing.Point(187, 142)
        Me.textvehicleyear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleyear.Name = "textvehicleyear"
        Me.textvehicleyear.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleyear.Properties.Appearance.Options.UseFont = True
        Me.textvehicleyear.Properties.Mask.EditMask = "n"
        Me.textvehicleyear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textvehicleyear.Size = New System.Drawing.Size(90, 26)
        Me.textvehicleyear.StyleController = Me.StyleController1
        Me.textvehicleyear.TabIndex = 3
        Me.textvehicleyear.ToolTip = "Double click here to display search screen"
        '
        'textvehiclepaxCapacity
        '
        Me.textvehiclepaxCapacity.Location = New System.Drawing.Point(187, 363)
        Me.textvehiclepaxCapacity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclepaxCapacity.Name = "textvehiclepaxCapacity"
        Me.textvehiclepaxCapacity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclepaxCapacity.Properties.Appearance.Options.UseFont = True
        Me.textvehiclepaxCapacity.Properties.MaxLength = 10
        Me.textvehiclepaxCapacity.Size = New System.Drawing.Size(90, 26)
        Me.textvehiclepaxCapacity.StyleController = Me.StyleController1
        Me.textvehiclepaxCapacity.TabIndex = 9
        Me.textvehiclepaxCapacity.ToolTip = "Double click here to display search screen"
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseForeColor = True
        Me.LabelControl83.Location = New System.Drawing.Point(31, 369)
        Me.LabelControl83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(142, 18)
        Me.LabelControl83.TabIndex = 73
        Me.LabelControl83.Text = "Passenger Capacity"
        '
        'textvehicleengine
        '
        Me.textvehicleengine.Location = New System.Drawing.Point(187, 215)
        Me.textvehicleengine.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleengine.Name = "textvehicleengine"
        Me.textvehicleengine.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleengine.Properties.Appearance.Options.UseFont = True
        Me.textvehicleengine.Properties.MaxLength = 15
        Me.textvehicleengine.Size = New System.Drawing.Size(90, 26)
        Me.textvehicleengine.StyleController = Me.StyleController1
        Me.textvehicleengine.TabIndex = 5
        Me.textvehicleengine.ToolTip = "The number of cylinders in the engine"
        '
        'LabelControl77
        '
        Me.LabelControl77.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Appearance.Options.UseForeColor = True
        Me.LabelControl77.Location = New System.Drawing.Point(497, -1750)
        Me.LabelControl77.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl77.TabIndex = 71
        Me.LabelControl77.Text = "Vehicle Class"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseForeColor = True
        Me.LabelControl82.Location = New System.Drawing.Point(30, 252)
        Me.LabelControl82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(56, 18)
        Me.LabelControl82.TabIndex = 72
        Me.LabelControl82.Text = "Mileage"
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseForeColor = True
        Me.LabelControl73.Location = New System.Drawing.Point(31, 289)
        Me.LabelControl73.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(115, 18)
        Me.LabelControl73.TabIndex = 70
        Me.LabelControl73.Text = "Engine Capacity"
        '
        'textvehicleClass
        '
        Me.textvehicleClass.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textvehicleClass.Location = New System.Drawing.Point(187, 442)
        Me.textvehicleClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleClass.Name = "textvehicleClass"
        Me.textvehicleClass.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleClass.Properties.Appearance.Options.UseFont = True
        Me.textvehicleClass.Size = New System.Drawing.Size(261, 26)
        Me.textvehicleClass.StyleController = Me.StyleController1
        Me.textvehicleClass.TabIndex = 11
        Me.textvehicleClass.ToolTip = "Double click here to display search screen"
        '
        'textvehiclemileage
        '
        Me.textvehiclemileage.Location = New System.Drawing.Point(187, 252)
        Me.textvehiclemileage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclemileage.Name = "textvehiclemileage"
        Me.textvehiclemileage.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclemileage.Properties.Appearance.Options.UseFont = True
        Me.textvehiclemileage.Properties.Mask.EditMask = "n"
        Me.textvehiclemileage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textvehiclemileage.Size = New System.Drawing.Size(90, 26)
        Me.textvehiclemileage.StyleController = Me.StyleController1
        Me.textvehiclemileage.TabIndex = 6
        Me.textvehiclemileage.ToolTip = "Double click here to display search screen"
        '
        'textvehicleEngCapacity
        '
        Me.textvehicleEngCapacity.Location = New System.Drawing.Point(187, 289)
        Me.textvehicleEngCapacity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehicleEngCapacity.Name = "textvehicleEngCapacity"
        Me.textvehicleEngCapacity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehicleEngCapacity.Properties.Appearance.Options.UseFont = True
        Me.textvehicleEngCapacity.Size = New System.Drawing.Size(90, 26)
        Me.textvehicleEngCapacity.StyleController = Me.StyleController1
        Me.textvehicleEngCapacity.TabIndex = 7
        Me.textvehicleEngCapacity.ToolTip = "How many Liters"
        '
        'LabelControl72
        '
        Me.LabelControl72.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseForeColor = True
        Me.LabelControl72.Location = New System.Drawing.Point(31, 332)
        Me.LabelControl72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl72.TabIndex = 69
        Me.LabelControl72.Text = "GVW"
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseForeColor = True
        Me.LabelControl71.Location = New System.Drawing.Point(31, 215)
        Me.LabelControl71.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl71.TabIndex = 68
        Me.LabelControl71.Text = "Engine Size"
        '
        'textvehiclegvw
        '
        Me.textvehiclegvw.Location = New System.Drawing.Point(187, 326)
        Me.textvehiclegvw.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclegvw.Name = "textvehiclegvw"
        Me.textvehiclegvw.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclegvw.Properties.Appearance.Options.UseFont = True
        Me.textvehiclegvw.Size = New System.Drawing.Size(90, 26)
        Me.textvehiclegvw.StyleController = Me.StyleController1
        Me.textvehiclegvw.TabIndex = 8
        Me.textvehiclegvw.ToolTip = "Double click here to display search screen"
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.btnaudit)
        Me.XtraTabPage13.Controls.Add(Me.GridControl2)
        Me.XtraTabPage13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(1354, 671)
        Me.XtraTabPage13.Text = "Audit Trail (Line items)"
        '
        'btnaudit
        '
        Me.btnaudit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaudit.Appearance.Options.UseFont = True
        Me.btnaudit.Location = New System.Drawing.Point(18, 12)
        Me.btnaudit.Name = "btnaudit"
        Me.btnaudit.Size = New System.Drawing.Size(147, 27)
        Me.btnaudit.TabIndex = 3
        Me.btnaudit.Text = "Display Records"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(3, 51)
        Me.GridControl2.MainView = Me.GridView15
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemCheckEdit4, Me.RepositoryItemHyperLinkEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(1348, 615)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView15})
        '
        'GridView15
        '
        Me.GridView15.Appearance.Empty.BackColor = System.Drawing.Color.Transparent
        Me.GridView15.Appearance.Empty.Options.UseBackColor = True
        Me.GridView15.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView15.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView15.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView15.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView15.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView15.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView15.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView15.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView15.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView15.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView15.Appearance.Row.Options.UseFont = True
        Me.GridView15.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn153, Me.GridColumn154, Me.GridColumn155, Me.GridColumn241, Me.GridColumn156, Me.GridColumn157, Me.GridColumn158, Me.GridColumn159, Me.GridColumn160, Me.GridColumn161, Me.GridColumn162, Me.GridColumn163, Me.GridColumn164, Me.GridColumn165, Me.GridColumn166, Me.GridColumn167, Me.GridColumn168, Me.GridColumn169, Me.GridColumn170, Me.GridColumn171, Me.GridColumn172, Me.GridColumn173, Me.GridColumn174, Me.GridColumn175, Me.GridColumn176, Me.GridColumn177, Me.GridColumn178})
        StyleFormatCondition22.Appearance.BackColor = System.Drawing.Color.Salmon
        StyleFormatCondition22.Appearance.Options.UseBackColor = True
        StyleFormatCondition22.ApplyToRow = True
        StyleFormatCondition22.Column = Me.GridColumn176
        StyleFormatCondition22.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition22.Value1 = "Y"
        Me.GridView15.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition22})
        Me.GridView15.GridControl = Me.GridControl2
        Me.GridView15.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "quantity", Me.GridColumn155, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "invoice_amount", Me.GridColumn157, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gross_weight", Me.GridColumn166, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "net_weight", Me.GridColumn167, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "id_taxes", Me.GridColumn169, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "et_taxes", Me.GridColumn170, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rrd_taxes", Me.GridColumn171, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gst_taxes", Me.GridColumn172, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "social_fee", Me.GridColumn174, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "admin_fee", Me.GridColumn175, "")})
        Me.GridView15.Name = "GridView15"
        Me.GridView15.OptionsBehavior.Editable = False
        Me.GridView15.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView15.OptionsView.RowAutoHeight = True
        Me.GridView15.OptionsView.ShowFooter = True
        Me.GridView15.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn153, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn153
        '
        Me.GridColumn153.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn153.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn153.Caption = "Line"
        Me.GridColumn153.FieldName = "line_number"
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.OptionsColumn.AllowEdit = False
        Me.GridColumn153.Visible = True
        Me.GridColumn153.VisibleIndex = 0
        Me.GridColumn153.Width = 54
        '
        'GridColumn154
        '
        Me.GridColumn154.Caption = "Stock No."
        Me.GridColumn154.FieldName = "stock_no"
        Me.GridColumn154.Name = "GridColumn154"
        Me.GridColumn154.OptionsColumn.AllowEdit = False
        Me.GridColumn154.Visible = True
        Me.GridColumn154.VisibleIndex = 2
        Me.GridColumn154.Width = 102
        '
        'GridColumn155
        '
        Me.GridColumn155.Caption = "Quantity"
        Me.GridColumn155.FieldName = "quantity"
        Me.GridColumn155.Name = "GridColumn155"
        Me.GridColumn155.OptionsColumn.AllowEdit = False
        Me.GridColumn155.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn155.Visible = True
        Me.GridColumn155.VisibleIndex = 4
        Me.GridColumn155.Width = 59
        '
        'GridColumn241
        '
        Me.GridColumn241.Caption = "Pk. Code"
        Me.GridColumn241.FieldName = "package_code"
        Me.GridColumn241.Name = "GridColumn241"
        Me.GridColumn241.Visible = True
        Me.GridColumn241.VisibleIndex = 3
        '
        'GridColumn156
        '
        Me.GridColumn156.Caption = "Item Description"
        Me.GridColumn156.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn156.FieldName = "description"
        Me.GridColumn156.Name = "GridColumn156"
        Me.GridColumn156.OptionsColumn.AllowEdit = False
        Me.GridColumn156.Visible = True
        Me.GridColumn156.VisibleIndex = 5
        Me.GridColumn156.Width = 184
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn157
        '
        Me.GridColumn157.Caption = "Invoice Price"
        Me.GridColumn157.FieldName = "invoice_amount"
        Me.GridColumn157.Name = "GridColumn157"
        Me.GridColumn157.OptionsColumn.AllowEdit = False
        Me.GridColumn157.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn157.Visible = True
        Me.GridColumn157.VisibleIndex = 6
        Me.GridColumn157.Width = 64
        '
        'GridColumn158
        '
        Me.GridColumn158.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn158.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn158.Caption = "Regime"
        Me.GridColumn158.FieldName = "regime_code"
        Me.GridColumn158.Name = "GridColumn158"
        Me.GridColumn158.OptionsColumn.AllowEdit = False
        Me.GridColumn158.Visible = True
        Me.GridColumn158.VisibleIndex = 7
        Me.GridColumn158.Width = 41
        '
        'GridColumn159
        '
        Me.GridColumn159.Caption = "Tariff #"
        Me.GridColumn159.FieldName = "tariff_no"
        Me.GridColumn159.Name = "GridColumn159"
        Me.GridColumn159.OptionsColumn.AllowEdit = False
        Me.GridColumn159.Visible = True
        Me.GridColumn159.VisibleIndex = 8
        Me.GridColumn159.Width = 50
        '
        'GridColumn160
        '
        Me.GridColumn160.Caption = "Cty Code"
        Me.GridColumn160.FieldName = "country_code"
        Me.GridColumn160.Name = "GridColumn160"
        Me.GridColumn160.OptionsColumn.AllowEdit = False
        Me.GridColumn160.Visible = True
        Me.GridColumn160.VisibleIndex = 15
        Me.GridColumn160.Width = 64
        '
        'GridColumn161
        '
        Me.GridColumn161.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn161.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn161.Caption = "Entry ID"
        Me.GridColumn161.FieldName = "entry_code"
        Me.GridColumn161.Name = "GridColumn161"
        Me.GridColumn161.OptionsColumn.AllowEdit = False
        Me.GridColumn161.Visible = True
        Me.GridColumn161.VisibleIndex = 1
        Me.GridColumn161.Width = 50
        '
        'GridColumn162
        '
        Me.GridColumn162.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn162.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn162.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn162.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn162.Caption = "Group ID"
        Me.GridColumn162.FieldName = "entry_group"
        Me.GridColumn162.Name = "GridColumn162"
        Me.GridColumn162.OptionsColumn.AllowEdit = False
        Me.GridColumn162.Visible = True
        Me.GridColumn162.VisibleIndex = 9
        Me.GridColumn162.Width = 54
        '
        'GridColumn163
        '
        Me.GridColumn163.Caption = "Vin Required"
        Me.GridColumn163.FieldName = "vin_required"
        Me.GridColumn163.Name = "GridColumn163"
        Me.GridColumn163.OptionsColumn.AllowEdit = False
        '
        'GridColumn164
        '
        Me.GridColumn164.Caption = "Alternate Gp."
        Me.GridColumn164.FieldName = "alternate_group"
        Me.GridColumn164.Name = "GridColumn164"
        Me.GridColumn164.OptionsColumn.AllowEdit = False
        Me.GridColumn164.Visible = True
        Me.GridColumn164.VisibleIndex = 16
        Me.GridColumn164.Width = 53
        '
        'GridColumn165
        '
        Me.GridColumn165.Caption = "Invoice"
        Me.GridColumn165.FieldName = "invoice_number"
        Me.GridColumn165.Name = "GridColumn165"
        Me.GridColumn165.OptionsColumn.AllowEdit = False
        Me.GridColumn165.Visible = True
        Me.GridColumn165.VisibleIndex = 10
        Me.GridColumn165.Width = 41
        '
        'GridColumn166
        '
        Me.GridColumn166.Caption = "Gr. Weight"
        Me.GridColumn166.FieldName = "gross_weight"
        Me.GridColumn166.Name = "GridColumn166"
        Me.GridColumn166.OptionsColumn.AllowEdit = False
        Me.GridColumn166.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn166.Visible = True
        Me.GridColumn166.VisibleIndex = 11
        Me.GridColumn166.Width = 41
        '
        'GridColumn167
        '
        Me.GridColumn167.Caption = "Net Weight"
        Me.GridColumn167.FieldName = "net_weight"
        Me.GridColumn167.Name = "GridColumn167"
        Me.GridColumn167.OptionsColumn.AllowEdit = False
        Me.GridColumn167.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn167.Visible = True
        Me.GridColumn167.VisibleIndex = 12
        Me.GridColumn167.Width = 41
        '
        'GridColumn168
        '
        Me.GridColumn168.Caption = "Agreement"
        Me.GridColumn168.FieldName = "natl_status"
        Me.GridColumn168.Name = "GridColumn168"
        Me.GridColumn168.OptionsColumn.AllowEdit = False
        Me.GridColumn168.Visible = True
        Me.GridColumn168.VisibleIndex = 17
        Me.GridColumn168.Width = 70
        '
        'GridColumn169
        '
        Me.GridColumn169.Caption = "Imp. Duty"
        Me.GridColumn169.FieldName = "id_taxes"
        Me.GridColumn169.Name = "GridColumn169"
        Me.GridColumn169.OptionsColumn.AllowEdit = False
        Me.GridColumn169.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn169.Width = 58
        '
        'GridColumn170
        '
        Me.GridColumn170.Caption = "Env. Tax"
        Me.GridColumn170.FieldName = "et_taxes"
        Me.GridColumn170.Name = "GridColumn170"
        Me.GridColumn170.OptionsColumn.AllowEdit = False
        Me.GridColumn170.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn170.Width = 58
        '
        'GridColumn171
        '
        Me.GridColumn171.Caption = "Rev. Repl."
        Me.GridColumn171.FieldName = "rrd_taxes"
        Me.GridColumn171.Name = "GridColumn171"
        Me.GridColumn171.OptionsColumn.AllowEdit = False
        Me.GridColumn171.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn171.Width = 58
        '
        'GridColumn172
        '
        Me.GridColumn172.Caption = "GST Tax"
        Me.GridColumn172.FieldName = "gst_taxes"
        Me.GridColumn172.Name = "GridColumn172"
        Me.GridColumn172.OptionsColumn.AllowEdit = False
        Me.GridColumn172.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn172.Width = 58
        '
        'GridColumn173
        '
        Me.GridColumn173.Caption = "Excise Tax"
        Me.GridColumn173.FieldName = "excise_taxes"
        Me.GridColumn173.Name = "GridColumn173"
        Me.GridColumn173.OptionsColumn.AllowEdit = False
        Me.GridColumn173.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        '
        'GridColumn174
        '
        Me.GridColumn174.Caption = "Social Fee"
        Me.GridColumn174.FieldName = "social_fee"
        Me.GridColumn174.Name = "GridColumn174"
        Me.GridColumn174.OptionsColumn.AllowEdit = False
        Me.GridColumn174.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn174.Width = 58
        '
        'GridColumn175
        '
        Me.GridColumn175.Caption = "Admin Fee"
        Me.GridColumn175.FieldName = "admin_fee"
        Me.GridColumn175.Name = "GridColumn175"
        Me.GridColumn175.OptionsColumn.AllowEdit = False
        Me.GridColumn175.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn175.Width = 103
        '
        'GridColumn177
        '
        Me.GridColumn177.Caption = "Activity"
        Me.GridColumn177.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn177.FieldName = "operation"
        Me.GridColumn177.Name = "GridColumn177"
        Me.GridColumn177.Visible = True
        Me.GridColumn177.VisibleIndex = 13
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'GridColumn178
        '
        Me.GridColumn178.Caption = "Tariff Desc."
        Me.GridColumn178.FieldName = "tariff_description"
        Me.GridColumn178.Name = "GridColumn178"
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.btnrefreshcurrency)
        Me.XtraTabPage11.Controls.Add(Me.btncurrency)
        Me.XtraTabPage11.Controls.Add(Me.btnrefreshtotals)
        Me.XtraTabPage11.Controls.Add(Me.cbogroupingmode)
        Me.XtraTabPage11.Controls.Add(Me.XtraTabControl4)
        Me.XtraTabPage11.Controls.Add(Me.textexcisetaxes)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl176)
        Me.XtraTabPage11.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage11.Controls.Add(Me.btnsavedata)
        Me.XtraTabPage11.Controls.Add(Me.chkdelete)
        Me.XtraTabPage11.Controls.Add(Me.btnstartprocess)
        Me.XtraTabPage11.Controls.Add(Me.textlastgrouping)
        Me.XtraTabPage11.Controls.Add(Me.btnsummarize)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl105)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl103)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl104)
        Me.XtraTabPage11.Controls.Add(Me.texttotaltaxes)
        Me.XtraTabPage11.Controls.Add(Me.textlandingtaxes)
        Me.XtraTabPage11.Controls.Add(Me.textrrdtaxes)
        Me.XtraTabPage11.Controls.Add(Me.textettaxes)
        Me.XtraTabPage11.Controls.Add(Me.textgsttaxes)
        Me.XtraTabPage11.Controls.Add(Me.textidtaxes)
        Me.XtraTabPage11.Controls.Add(Me.textlanrate)
        Me.XtraTabPage11.Controls.Add(Me.textothrate)
        Me.XtraTabPage11.Controls.Add(Me.textdrarate)
        Me.XtraTabPage11.Controls.Add(Me.textinsrate)
        Me.XtraTabPage11.Controls.Add(Me.textfrtrate)
        Me.XtraTabPage11.Controls.Add(Me.textfobrate)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_lancurrency)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_othcurrency)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_dracurrency)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_inscurrency)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_frtcurrency)
        Me.XtraTabPage11.Controls.Add(Me.cbo_cat_fobcurrency)
        Me.XtraTabPage11.Controls.Add(Me.textcalculatedratio)
        Me.XtraTabPage11.Controls.Add(Me.textlanding)
        Me.XtraTabPage11.Controls.Add(Me.textother)
        Me.XtraTabPage11.Controls.Add(Me.textdrayage)
        Me.XtraTabPage11.Controls.Add(Me.textsummaryinsurance)
        Me.XtraTabPage11.Controls.Add(Me.textsummaryfreight)
        Me.XtraTabPage11.Controls.Add(Me.texttotalfob)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl106)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl107)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl108)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl109)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl110)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl111)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl112)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl113)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl114)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl115)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl116)
    End Sub

End Class
