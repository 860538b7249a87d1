<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.InputsBox = New System.Windows.Forms.GroupBox()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Button_Calculate = New System.Windows.Forms.Button()
        Me.Button_ResetAll = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label_AmountOfGasUsed = New System.Windows.Forms.Label()
        Me.Result_AmountOfGasUsed = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label_Result_ValveManifoldWeight = New System.Windows.Forms.Label()
        Me.Result_ValveManifoldWeight = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label_WeightGas = New System.Windows.Forms.Label()
        Me.Result_WeightGas = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_ExtraLead = New System.Windows.Forms.Label()
        Me.Result_ExtraLead = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_WeightOfGasUsed = New System.Windows.Forms.Label()
        Me.Result_WeightOfGasUsed = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label_Empty = New System.Windows.Forms.Label()
        Me.Label_SafetyStop = New System.Windows.Forms.Label()
        Me.Result_BuoyancyEmpty = New System.Windows.Forms.Label()
        Me.Result_BuoyancySafetyStop = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Caption_SafetyStop = New System.Windows.Forms.Label()
        Me.Label_BuoyancyEnd = New System.Windows.Forms.Label()
        Me.Label_BuoyancyStart = New System.Windows.Forms.Label()
        Me.Label_TotalGas = New System.Windows.Forms.Label()
        Me.Label_WeightTotalAir = New System.Windows.Forms.Label()
        Me.Result_BuoyancyEnd = New System.Windows.Forms.Label()
        Me.Result_BuoyancyStart = New System.Windows.Forms.Label()
        Me.Result_TotalGas = New System.Windows.Forms.Label()
        Me.Result_WeightTotalAir = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_CylinderWorkingPressure = New System.Windows.Forms.TextBox()
        Me.Label_CylinderWorkingPressure = New System.Windows.Forms.Label()
        Me.Caption_CylinderWorkingPressure = New System.Windows.Forms.Label()
        Me.TextBox_ManifoldWeight = New System.Windows.Forms.TextBox()
        Me.TextBox_ValveWeight = New System.Windows.Forms.TextBox()
        Me.TextBox_EndPressure = New System.Windows.Forms.TextBox()
        Me.TextBox_StartPressure = New System.Windows.Forms.TextBox()
        Me.TextBox_CylinderCapacity = New System.Windows.Forms.TextBox()
        Me.TextBox_CylinderWeight = New System.Windows.Forms.TextBox()
        Me.Label_ManifoldWeight = New System.Windows.Forms.Label()
        Me.Caption_ManifoldWeight = New System.Windows.Forms.Label()
        Me.Label_ValveWeight = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox_Manifold = New System.Windows.Forms.GroupBox()
        Me.RadioButton_ManifoldYes = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ManifoldNo = New System.Windows.Forms.RadioButton()
        Me.Label_EndPressure = New System.Windows.Forms.Label()
        Me.Label_StartPressure = New System.Windows.Forms.Label()
        Me.Label_CylinderCapacity = New System.Windows.Forms.Label()
        Me.Label_CylinderWeight = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Aluminium = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Steel = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Single = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Twin = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RadioButton_Imperial = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Metric = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label_SG = New System.Windows.Forms.Label()
        Me.RadioButton_Fresh = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Salt = New System.Windows.Forms.RadioButton()
        Me.InputsBox.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox_Manifold.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputsBox
        '
        Me.InputsBox.Controls.Add(Me.Button_Exit)
        Me.InputsBox.Controls.Add(Me.Button_Calculate)
        Me.InputsBox.Controls.Add(Me.Button_ResetAll)
        Me.InputsBox.Controls.Add(Me.GroupBox9)
        Me.InputsBox.Controls.Add(Me.GroupBox3)
        Me.InputsBox.Location = New System.Drawing.Point(10, 67)
        Me.InputsBox.Name = "InputsBox"
        Me.InputsBox.Size = New System.Drawing.Size(500, 410)
        Me.InputsBox.TabIndex = 2
        Me.InputsBox.TabStop = False
        '
        'Button_Exit
        '
        Me.Button_Exit.Location = New System.Drawing.Point(390, 375)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(100, 25)
        Me.Button_Exit.TabIndex = 3
        Me.Button_Exit.Text = "&Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Button_Calculate
        '
        Me.Button_Calculate.Location = New System.Drawing.Point(260, 375)
        Me.Button_Calculate.Name = "Button_Calculate"
        Me.Button_Calculate.Size = New System.Drawing.Size(100, 25)
        Me.Button_Calculate.TabIndex = 2
        Me.Button_Calculate.Text = "&Calculate"
        Me.Button_Calculate.UseVisualStyleBackColor = True
        '
        'Button_ResetAll
        '
        Me.Button_ResetAll.Location = New System.Drawing.Point(10, 375)
        Me.Button_ResetAll.Name = "Button_ResetAll"
        Me.Button_ResetAll.Size = New System.Drawing.Size(100, 25)
        Me.Button_ResetAll.TabIndex = 1
        Me.Button_ResetAll.Text = "&Reset"
        Me.Button_ResetAll.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_AmountOfGasUsed)
        Me.GroupBox9.Controls.Add(Me.Result_AmountOfGasUsed)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label_Result_ValveManifoldWeight)
        Me.GroupBox9.Controls.Add(Me.Result_ValveManifoldWeight)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Label_WeightGas)
        Me.GroupBox9.Controls.Add(Me.Result_WeightGas)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.Label_ExtraLead)
        Me.GroupBox9.Controls.Add(Me.Result_ExtraLead)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label_WeightOfGasUsed)
        Me.GroupBox9.Controls.Add(Me.Result_WeightOfGasUsed)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label_Empty)
        Me.GroupBox9.Controls.Add(Me.Label_SafetyStop)
        Me.GroupBox9.Controls.Add(Me.Result_BuoyancyEmpty)
        Me.GroupBox9.Controls.Add(Me.Result_BuoyancySafetyStop)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.Caption_SafetyStop)
        Me.GroupBox9.Controls.Add(Me.Label_BuoyancyEnd)
        Me.GroupBox9.Controls.Add(Me.Label_BuoyancyStart)
        Me.GroupBox9.Controls.Add(Me.Label_TotalGas)
        Me.GroupBox9.Controls.Add(Me.Label_WeightTotalAir)
        Me.GroupBox9.Controls.Add(Me.Result_BuoyancyEnd)
        Me.GroupBox9.Controls.Add(Me.Result_BuoyancyStart)
        Me.GroupBox9.Controls.Add(Me.Result_TotalGas)
        Me.GroupBox9.Controls.Add(Me.Result_WeightTotalAir)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Location = New System.Drawing.Point(250, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(240, 345)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Results"
        '
        'Label_AmountOfGasUsed
        '
        Me.Label_AmountOfGasUsed.Location = New System.Drawing.Point(195, 240)
        Me.Label_AmountOfGasUsed.Name = "Label_AmountOfGasUsed"
        Me.Label_AmountOfGasUsed.Size = New System.Drawing.Size(42, 20)
        Me.Label_AmountOfGasUsed.TabIndex = 35
        Me.Label_AmountOfGasUsed.Text = "-"
        Me.Label_AmountOfGasUsed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_AmountOfGasUsed
        '
        Me.Result_AmountOfGasUsed.Location = New System.Drawing.Point(145, 240)
        Me.Result_AmountOfGasUsed.Name = "Result_AmountOfGasUsed"
        Me.Result_AmountOfGasUsed.Size = New System.Drawing.Size(50, 20)
        Me.Result_AmountOfGasUsed.TabIndex = 34
        Me.Result_AmountOfGasUsed.Text = "-"
        Me.Result_AmountOfGasUsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(5, 240)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 20)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Amount of gas used:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label17, "Buoyancy with 1atm (14.7psi) pressure.")
        '
        'Label_Result_ValveManifoldWeight
        '
        Me.Label_Result_ValveManifoldWeight.Location = New System.Drawing.Point(195, 20)
        Me.Label_Result_ValveManifoldWeight.Name = "Label_Result_ValveManifoldWeight"
        Me.Label_Result_ValveManifoldWeight.Size = New System.Drawing.Size(42, 20)
        Me.Label_Result_ValveManifoldWeight.TabIndex = 32
        Me.Label_Result_ValveManifoldWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_ValveManifoldWeight
        '
        Me.Result_ValveManifoldWeight.Location = New System.Drawing.Point(145, 20)
        Me.Result_ValveManifoldWeight.Name = "Result_ValveManifoldWeight"
        Me.Result_ValveManifoldWeight.Size = New System.Drawing.Size(50, 20)
        Me.Result_ValveManifoldWeight.TabIndex = 31
        Me.Result_ValveManifoldWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(5, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Weight valves + manifold:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_WeightGas
        '
        Me.Label_WeightGas.Location = New System.Drawing.Point(195, 70)
        Me.Label_WeightGas.Name = "Label_WeightGas"
        Me.Label_WeightGas.Size = New System.Drawing.Size(42, 20)
        Me.Label_WeightGas.TabIndex = 29
        Me.Label_WeightGas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_WeightGas
        '
        Me.Result_WeightGas.Location = New System.Drawing.Point(145, 70)
        Me.Result_WeightGas.Name = "Result_WeightGas"
        Me.Result_WeightGas.Size = New System.Drawing.Size(50, 20)
        Me.Result_WeightGas.TabIndex = 28
        Me.Result_WeightGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(5, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Total weight of gas:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ExtraLead
        '
        Me.Label_ExtraLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ExtraLead.Location = New System.Drawing.Point(195, 300)
        Me.Label_ExtraLead.Name = "Label_ExtraLead"
        Me.Label_ExtraLead.Size = New System.Drawing.Size(42, 20)
        Me.Label_ExtraLead.TabIndex = 26
        Me.Label_ExtraLead.Text = "-"
        Me.Label_ExtraLead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_ExtraLead
        '
        Me.Result_ExtraLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result_ExtraLead.Location = New System.Drawing.Point(145, 300)
        Me.Result_ExtraLead.Name = "Result_ExtraLead"
        Me.Result_ExtraLead.Size = New System.Drawing.Size(50, 20)
        Me.Result_ExtraLead.TabIndex = 25
        Me.Result_ExtraLead.Text = "-"
        Me.Result_ExtraLead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 290)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 40)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Amount of extra lead needed on weight belt:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label13, "The amount of extra lead needed to compensate for the weight of gas used.")
        '
        'Label_WeightOfGasUsed
        '
        Me.Label_WeightOfGasUsed.Location = New System.Drawing.Point(195, 265)
        Me.Label_WeightOfGasUsed.Name = "Label_WeightOfGasUsed"
        Me.Label_WeightOfGasUsed.Size = New System.Drawing.Size(42, 20)
        Me.Label_WeightOfGasUsed.TabIndex = 23
        Me.Label_WeightOfGasUsed.Text = "-"
        Me.Label_WeightOfGasUsed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_WeightOfGasUsed
        '
        Me.Result_WeightOfGasUsed.Location = New System.Drawing.Point(145, 265)
        Me.Result_WeightOfGasUsed.Name = "Result_WeightOfGasUsed"
        Me.Result_WeightOfGasUsed.Size = New System.Drawing.Size(50, 20)
        Me.Result_WeightOfGasUsed.TabIndex = 22
        Me.Result_WeightOfGasUsed.Text = "-"
        Me.Result_WeightOfGasUsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(5, 265)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 20)
        Me.Label41.TabIndex = 21
        Me.Label41.Text = "Weight of gas used:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Empty
        '
        Me.Label_Empty.Location = New System.Drawing.Point(195, 215)
        Me.Label_Empty.Name = "Label_Empty"
        Me.Label_Empty.Size = New System.Drawing.Size(42, 20)
        Me.Label_Empty.TabIndex = 17
        Me.Label_Empty.Text = "-"
        Me.Label_Empty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_SafetyStop
        '
        Me.Label_SafetyStop.Location = New System.Drawing.Point(195, 190)
        Me.Label_SafetyStop.Name = "Label_SafetyStop"
        Me.Label_SafetyStop.Size = New System.Drawing.Size(42, 20)
        Me.Label_SafetyStop.TabIndex = 16
        Me.Label_SafetyStop.Text = "-"
        Me.Label_SafetyStop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_BuoyancyEmpty
        '
        Me.Result_BuoyancyEmpty.Location = New System.Drawing.Point(145, 215)
        Me.Result_BuoyancyEmpty.Name = "Result_BuoyancyEmpty"
        Me.Result_BuoyancyEmpty.Size = New System.Drawing.Size(50, 20)
        Me.Result_BuoyancyEmpty.TabIndex = 15
        Me.Result_BuoyancyEmpty.Text = "-"
        Me.Result_BuoyancyEmpty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result_BuoyancySafetyStop
        '
        Me.Result_BuoyancySafetyStop.Location = New System.Drawing.Point(145, 190)
        Me.Result_BuoyancySafetyStop.Name = "Result_BuoyancySafetyStop"
        Me.Result_BuoyancySafetyStop.Size = New System.Drawing.Size(50, 20)
        Me.Result_BuoyancySafetyStop.TabIndex = 14
        Me.Result_BuoyancySafetyStop.Text = "-"
        Me.Result_BuoyancySafetyStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(5, 215)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 20)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Buoyancy empty:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label16, "Buoyancy with 1atm (14.7psi) pressure.")
        '
        'Caption_SafetyStop
        '
        Me.Caption_SafetyStop.Location = New System.Drawing.Point(5, 190)
        Me.Caption_SafetyStop.Name = "Caption_SafetyStop"
        Me.Caption_SafetyStop.Size = New System.Drawing.Size(120, 20)
        Me.Caption_SafetyStop.TabIndex = 12
        Me.Caption_SafetyStop.Text = "Buoyancy at 50 bar:"
        Me.Caption_SafetyStop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BuoyancyEnd
        '
        Me.Label_BuoyancyEnd.Location = New System.Drawing.Point(195, 165)
        Me.Label_BuoyancyEnd.Name = "Label_BuoyancyEnd"
        Me.Label_BuoyancyEnd.Size = New System.Drawing.Size(42, 20)
        Me.Label_BuoyancyEnd.TabIndex = 11
        Me.Label_BuoyancyEnd.Text = "-"
        Me.Label_BuoyancyEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BuoyancyStart
        '
        Me.Label_BuoyancyStart.Location = New System.Drawing.Point(195, 140)
        Me.Label_BuoyancyStart.Name = "Label_BuoyancyStart"
        Me.Label_BuoyancyStart.Size = New System.Drawing.Size(42, 20)
        Me.Label_BuoyancyStart.TabIndex = 10
        Me.Label_BuoyancyStart.Text = "-"
        Me.Label_BuoyancyStart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_TotalGas
        '
        Me.Label_TotalGas.Location = New System.Drawing.Point(195, 45)
        Me.Label_TotalGas.Name = "Label_TotalGas"
        Me.Label_TotalGas.Size = New System.Drawing.Size(42, 20)
        Me.Label_TotalGas.TabIndex = 9
        Me.Label_TotalGas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_WeightTotalAir
        '
        Me.Label_WeightTotalAir.Location = New System.Drawing.Point(195, 95)
        Me.Label_WeightTotalAir.Name = "Label_WeightTotalAir"
        Me.Label_WeightTotalAir.Size = New System.Drawing.Size(42, 20)
        Me.Label_WeightTotalAir.TabIndex = 8
        Me.Label_WeightTotalAir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Result_BuoyancyEnd
        '
        Me.Result_BuoyancyEnd.Location = New System.Drawing.Point(145, 165)
        Me.Result_BuoyancyEnd.Name = "Result_BuoyancyEnd"
        Me.Result_BuoyancyEnd.Size = New System.Drawing.Size(50, 20)
        Me.Result_BuoyancyEnd.TabIndex = 7
        Me.Result_BuoyancyEnd.Text = "-"
        Me.Result_BuoyancyEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result_BuoyancyStart
        '
        Me.Result_BuoyancyStart.Location = New System.Drawing.Point(145, 140)
        Me.Result_BuoyancyStart.Name = "Result_BuoyancyStart"
        Me.Result_BuoyancyStart.Size = New System.Drawing.Size(50, 20)
        Me.Result_BuoyancyStart.TabIndex = 6
        Me.Result_BuoyancyStart.Text = "-"
        Me.Result_BuoyancyStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result_TotalGas
        '
        Me.Result_TotalGas.Location = New System.Drawing.Point(145, 45)
        Me.Result_TotalGas.Name = "Result_TotalGas"
        Me.Result_TotalGas.Size = New System.Drawing.Size(50, 20)
        Me.Result_TotalGas.TabIndex = 5
        Me.Result_TotalGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Result_WeightTotalAir
        '
        Me.Result_WeightTotalAir.Location = New System.Drawing.Point(145, 95)
        Me.Result_WeightTotalAir.Name = "Result_WeightTotalAir"
        Me.Result_WeightTotalAir.Size = New System.Drawing.Size(50, 20)
        Me.Result_WeightTotalAir.TabIndex = 4
        Me.Result_WeightTotalAir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Buoyancy dive end:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Buoyancy dive start:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Total amount of gas:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Total weight full (in air):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_CylinderWorkingPressure)
        Me.GroupBox3.Controls.Add(Me.Label_CylinderWorkingPressure)
        Me.GroupBox3.Controls.Add(Me.Caption_CylinderWorkingPressure)
        Me.GroupBox3.Controls.Add(Me.TextBox_ManifoldWeight)
        Me.GroupBox3.Controls.Add(Me.TextBox_ValveWeight)
        Me.GroupBox3.Controls.Add(Me.TextBox_EndPressure)
        Me.GroupBox3.Controls.Add(Me.TextBox_StartPressure)
        Me.GroupBox3.Controls.Add(Me.TextBox_CylinderCapacity)
        Me.GroupBox3.Controls.Add(Me.TextBox_CylinderWeight)
        Me.GroupBox3.Controls.Add(Me.Label_ManifoldWeight)
        Me.GroupBox3.Controls.Add(Me.Caption_ManifoldWeight)
        Me.GroupBox3.Controls.Add(Me.Label_ValveWeight)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.GroupBox_Manifold)
        Me.GroupBox3.Controls.Add(Me.Label_EndPressure)
        Me.GroupBox3.Controls.Add(Me.Label_StartPressure)
        Me.GroupBox3.Controls.Add(Me.Label_CylinderCapacity)
        Me.GroupBox3.Controls.Add(Me.Label_CylinderWeight)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 345)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cylinder inputs"
        '
        'TextBox_CylinderWorkingPressure
        '
        Me.TextBox_CylinderWorkingPressure.Location = New System.Drawing.Point(135, 215)
        Me.TextBox_CylinderWorkingPressure.MaxLength = 4
        Me.TextBox_CylinderWorkingPressure.Name = "TextBox_CylinderWorkingPressure"
        Me.TextBox_CylinderWorkingPressure.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_CylinderWorkingPressure.TabIndex = 6
        Me.TextBox_CylinderWorkingPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_CylinderWorkingPressure
        '
        Me.Label_CylinderWorkingPressure.Location = New System.Drawing.Point(185, 215)
        Me.Label_CylinderWorkingPressure.Name = "Label_CylinderWorkingPressure"
        Me.Label_CylinderWorkingPressure.Size = New System.Drawing.Size(42, 20)
        Me.Label_CylinderWorkingPressure.TabIndex = 28
        Me.Label_CylinderWorkingPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Caption_CylinderWorkingPressure
        '
        Me.Caption_CylinderWorkingPressure.ForeColor = System.Drawing.Color.Green
        Me.Caption_CylinderWorkingPressure.Location = New System.Drawing.Point(5, 215)
        Me.Caption_CylinderWorkingPressure.Name = "Caption_CylinderWorkingPressure"
        Me.Caption_CylinderWorkingPressure.Size = New System.Drawing.Size(130, 20)
        Me.Caption_CylinderWorkingPressure.TabIndex = 27
        Me.Caption_CylinderWorkingPressure.Text = "Cylinder working pressure:"
        Me.Caption_CylinderWorkingPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Caption_CylinderWorkingPressure, "The manufacturers quoted normal filling pressure to give the stated capacity. Thi" & _
        "s is normally 3000psig in the US and the pressure of a standard fill.")
        '
        'TextBox_ManifoldWeight
        '
        Me.TextBox_ManifoldWeight.Location = New System.Drawing.Point(135, 315)
        Me.TextBox_ManifoldWeight.MaxLength = 3
        Me.TextBox_ManifoldWeight.Name = "TextBox_ManifoldWeight"
        Me.TextBox_ManifoldWeight.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_ManifoldWeight.TabIndex = 10
        Me.TextBox_ManifoldWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_ValveWeight
        '
        Me.TextBox_ValveWeight.Location = New System.Drawing.Point(135, 290)
        Me.TextBox_ValveWeight.MaxLength = 3
        Me.TextBox_ValveWeight.Name = "TextBox_ValveWeight"
        Me.TextBox_ValveWeight.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_ValveWeight.TabIndex = 9
        Me.TextBox_ValveWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_EndPressure
        '
        Me.TextBox_EndPressure.Location = New System.Drawing.Point(135, 265)
        Me.TextBox_EndPressure.MaxLength = 4
        Me.TextBox_EndPressure.Name = "TextBox_EndPressure"
        Me.TextBox_EndPressure.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_EndPressure.TabIndex = 8
        Me.TextBox_EndPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_StartPressure
        '
        Me.TextBox_StartPressure.Location = New System.Drawing.Point(135, 240)
        Me.TextBox_StartPressure.MaxLength = 4
        Me.TextBox_StartPressure.Name = "TextBox_StartPressure"
        Me.TextBox_StartPressure.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_StartPressure.TabIndex = 7
        Me.TextBox_StartPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_CylinderCapacity
        '
        Me.TextBox_CylinderCapacity.Location = New System.Drawing.Point(135, 190)
        Me.TextBox_CylinderCapacity.MaxLength = 4
        Me.TextBox_CylinderCapacity.Name = "TextBox_CylinderCapacity"
        Me.TextBox_CylinderCapacity.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_CylinderCapacity.TabIndex = 5
        Me.TextBox_CylinderCapacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_CylinderWeight
        '
        Me.TextBox_CylinderWeight.Location = New System.Drawing.Point(135, 165)
        Me.TextBox_CylinderWeight.MaxLength = 4
        Me.TextBox_CylinderWeight.Name = "TextBox_CylinderWeight"
        Me.TextBox_CylinderWeight.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_CylinderWeight.TabIndex = 4
        Me.TextBox_CylinderWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ManifoldWeight
        '
        Me.Label_ManifoldWeight.Location = New System.Drawing.Point(185, 315)
        Me.Label_ManifoldWeight.Name = "Label_ManifoldWeight"
        Me.Label_ManifoldWeight.Size = New System.Drawing.Size(42, 20)
        Me.Label_ManifoldWeight.TabIndex = 20
        Me.Label_ManifoldWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Caption_ManifoldWeight
        '
        Me.Caption_ManifoldWeight.ForeColor = System.Drawing.Color.Green
        Me.Caption_ManifoldWeight.Location = New System.Drawing.Point(5, 315)
        Me.Caption_ManifoldWeight.Name = "Caption_ManifoldWeight"
        Me.Caption_ManifoldWeight.Size = New System.Drawing.Size(120, 20)
        Me.Caption_ManifoldWeight.TabIndex = 18
        Me.Caption_ManifoldWeight.Text = "Manifold weight:"
        Me.Caption_ManifoldWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Caption_ManifoldWeight, "The weight of the manifold.")
        '
        'Label_ValveWeight
        '
        Me.Label_ValveWeight.Location = New System.Drawing.Point(185, 290)
        Me.Label_ValveWeight.Name = "Label_ValveWeight"
        Me.Label_ValveWeight.Size = New System.Drawing.Size(42, 20)
        Me.Label_ValveWeight.TabIndex = 17
        Me.Label_ValveWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(5, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Valve weight:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label12, "The weight of the cylinder's valve. Note: this is not included in the manufacture" & _
        "r's cylinder weight figure.")
        '
        'GroupBox_Manifold
        '
        Me.GroupBox_Manifold.Controls.Add(Me.RadioButton_ManifoldYes)
        Me.GroupBox_Manifold.Controls.Add(Me.RadioButton_ManifoldNo)
        Me.GroupBox_Manifold.Location = New System.Drawing.Point(10, 110)
        Me.GroupBox_Manifold.Name = "GroupBox_Manifold"
        Me.GroupBox_Manifold.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox_Manifold.TabIndex = 3
        Me.GroupBox_Manifold.TabStop = False
        Me.GroupBox_Manifold.Text = "Manifold used"
        '
        'RadioButton_ManifoldYes
        '
        Me.RadioButton_ManifoldYes.AutoSize = True
        Me.RadioButton_ManifoldYes.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_ManifoldYes.Name = "RadioButton_ManifoldYes"
        Me.RadioButton_ManifoldYes.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton_ManifoldYes.TabIndex = 0
        Me.RadioButton_ManifoldYes.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ManifoldYes, "Manifolded cylinder configuration")
        Me.RadioButton_ManifoldYes.UseVisualStyleBackColor = True
        '
        'RadioButton_ManifoldNo
        '
        Me.RadioButton_ManifoldNo.AutoSize = True
        Me.RadioButton_ManifoldNo.Checked = True
        Me.RadioButton_ManifoldNo.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_ManifoldNo.Name = "RadioButton_ManifoldNo"
        Me.RadioButton_ManifoldNo.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton_ManifoldNo.TabIndex = 0
        Me.RadioButton_ManifoldNo.TabStop = True
        Me.RadioButton_ManifoldNo.Text = "No"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ManifoldNo, "Independant cylinder configuration")
        Me.RadioButton_ManifoldNo.UseVisualStyleBackColor = True
        '
        'Label_EndPressure
        '
        Me.Label_EndPressure.Location = New System.Drawing.Point(185, 265)
        Me.Label_EndPressure.Name = "Label_EndPressure"
        Me.Label_EndPressure.Size = New System.Drawing.Size(42, 20)
        Me.Label_EndPressure.TabIndex = 13
        Me.Label_EndPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_StartPressure
        '
        Me.Label_StartPressure.Location = New System.Drawing.Point(185, 240)
        Me.Label_StartPressure.Name = "Label_StartPressure"
        Me.Label_StartPressure.Size = New System.Drawing.Size(42, 20)
        Me.Label_StartPressure.TabIndex = 12
        Me.Label_StartPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CylinderCapacity
        '
        Me.Label_CylinderCapacity.Location = New System.Drawing.Point(185, 190)
        Me.Label_CylinderCapacity.Name = "Label_CylinderCapacity"
        Me.Label_CylinderCapacity.Size = New System.Drawing.Size(42, 20)
        Me.Label_CylinderCapacity.TabIndex = 11
        Me.Label_CylinderCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CylinderWeight
        '
        Me.Label_CylinderWeight.Location = New System.Drawing.Point(185, 165)
        Me.Label_CylinderWeight.Name = "Label_CylinderWeight"
        Me.Label_CylinderWeight.Size = New System.Drawing.Size(42, 20)
        Me.Label_CylinderWeight.TabIndex = 10
        Me.Label_CylinderWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(5, 265)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "End pressure:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label6, "The pressure of gas in the cylinder at the end of the dive.")
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(5, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Start pressure:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label5, "The pressure of gas in the cylinder at the start of the dive.")
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(5, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Cylinder capacity:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "The capacity of the cylinder(s). This value is stamped on the neck of the cylinde" & _
        "r.")
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(5, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Cylinder weight:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label3, "The weight of the cylinder(s). This value is stamped on the neck of the cylinder.")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton_Aluminium)
        Me.GroupBox7.Controls.Add(Me.RadioButton_Steel)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 65)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Cylinder material"
        '
        'RadioButton_Aluminium
        '
        Me.RadioButton_Aluminium.AutoSize = True
        Me.RadioButton_Aluminium.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Aluminium.Name = "RadioButton_Aluminium"
        Me.RadioButton_Aluminium.Size = New System.Drawing.Size(72, 17)
        Me.RadioButton_Aluminium.TabIndex = 0
        Me.RadioButton_Aluminium.Text = "Aluminium"
        Me.RadioButton_Aluminium.UseVisualStyleBackColor = True
        '
        'RadioButton_Steel
        '
        Me.RadioButton_Steel.AutoSize = True
        Me.RadioButton_Steel.Checked = True
        Me.RadioButton_Steel.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Steel.Name = "RadioButton_Steel"
        Me.RadioButton_Steel.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton_Steel.TabIndex = 0
        Me.RadioButton_Steel.TabStop = True
        Me.RadioButton_Steel.Text = "Steel"
        Me.RadioButton_Steel.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton_Single)
        Me.GroupBox5.Controls.Add(Me.RadioButton_Twin)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Cylinder configuration"
        '
        'RadioButton_Single
        '
        Me.RadioButton_Single.AutoSize = True
        Me.RadioButton_Single.Checked = True
        Me.RadioButton_Single.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Single.Name = "RadioButton_Single"
        Me.RadioButton_Single.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton_Single.TabIndex = 0
        Me.RadioButton_Single.TabStop = True
        Me.RadioButton_Single.Text = "Single"
        Me.RadioButton_Single.UseVisualStyleBackColor = True
        '
        'RadioButton_Twin
        '
        Me.RadioButton_Twin.AutoSize = True
        Me.RadioButton_Twin.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Twin.Name = "RadioButton_Twin"
        Me.RadioButton_Twin.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton_Twin.TabIndex = 0
        Me.RadioButton_Twin.Text = "Twin"
        Me.RadioButton_Twin.UseVisualStyleBackColor = True
        '
        'RadioButton_Imperial
        '
        Me.RadioButton_Imperial.AutoSize = True
        Me.RadioButton_Imperial.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Imperial.Name = "RadioButton_Imperial"
        Me.RadioButton_Imperial.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton_Imperial.TabIndex = 1
        Me.RadioButton_Imperial.Text = "Imperial"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Imperial, "Cubic feet and psi")
        Me.RadioButton_Imperial.UseVisualStyleBackColor = True
        '
        'RadioButton_Metric
        '
        Me.RadioButton_Metric.AutoSize = True
        Me.RadioButton_Metric.Checked = True
        Me.RadioButton_Metric.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Metric.Name = "RadioButton_Metric"
        Me.RadioButton_Metric.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton_Metric.TabIndex = 0
        Me.RadioButton_Metric.TabStop = True
        Me.RadioButton_Metric.Text = "Metric"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Metric, "Litres and bar")
        Me.RadioButton_Metric.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(160, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Specific Gravity:"
        Me.ToolTip1.SetToolTip(Me.Label1, "The SG of the water")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(519, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_Imperial)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Metric)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Units"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_SG)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.RadioButton_Fresh)
        Me.GroupBox2.Controls.Add(Me.RadioButton_Salt)
        Me.GroupBox2.Location = New System.Drawing.Point(200, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 35)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Water"
        '
        'Label_SG
        '
        Me.Label_SG.AutoSize = True
        Me.Label_SG.Location = New System.Drawing.Point(250, 15)
        Me.Label_SG.Name = "Label_SG"
        Me.Label_SG.Size = New System.Drawing.Size(0, 13)
        Me.Label_SG.TabIndex = 3
        '
        'RadioButton_Fresh
        '
        Me.RadioButton_Fresh.AutoSize = True
        Me.RadioButton_Fresh.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Fresh.Name = "RadioButton_Fresh"
        Me.RadioButton_Fresh.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton_Fresh.TabIndex = 1
        Me.RadioButton_Fresh.Text = "Fresh"
        Me.RadioButton_Fresh.UseVisualStyleBackColor = True
        '
        'RadioButton_Salt
        '
        Me.RadioButton_Salt.AutoSize = True
        Me.RadioButton_Salt.Checked = True
        Me.RadioButton_Salt.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Salt.Name = "RadioButton_Salt"
        Me.RadioButton_Salt.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton_Salt.TabIndex = 0
        Me.RadioButton_Salt.TabStop = True
        Me.RadioButton_Salt.Text = "Salt"
        Me.RadioButton_Salt.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 488)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.InputsBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SCUBA Cylinder Buoyancy Calculator ver 3.0"
        Me.InputsBox.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_Manifold.ResumeLayout(False)
        Me.GroupBox_Manifold.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InputsBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Aluminium As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Steel As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Twin As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label_EndPressure As System.Windows.Forms.Label
    Friend WithEvents Label_StartPressure As System.Windows.Forms.Label
    Friend WithEvents Label_CylinderCapacity As System.Windows.Forms.Label
    Friend WithEvents Label_CylinderWeight As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox_Manifold As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_ManifoldYes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ManifoldNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label_ValveWeight As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_ManifoldWeight As System.Windows.Forms.Label
    Friend WithEvents Caption_ManifoldWeight As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Single As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_ValveWeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndPressure As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_StartPressure As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CylinderCapacity As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CylinderWeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ManifoldWeight As System.Windows.Forms.TextBox
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Empty As System.Windows.Forms.Label
    Friend WithEvents Label_SafetyStop As System.Windows.Forms.Label
    Friend WithEvents Result_BuoyancyEmpty As System.Windows.Forms.Label
    Friend WithEvents Result_BuoyancySafetyStop As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Caption_SafetyStop As System.Windows.Forms.Label
    Friend WithEvents Label_BuoyancyEnd As System.Windows.Forms.Label
    Friend WithEvents Label_BuoyancyStart As System.Windows.Forms.Label
    Friend WithEvents Label_TotalGas As System.Windows.Forms.Label
    Friend WithEvents Label_WeightTotalAir As System.Windows.Forms.Label
    Friend WithEvents Result_BuoyancyEnd As System.Windows.Forms.Label
    Friend WithEvents Result_BuoyancyStart As System.Windows.Forms.Label
    Friend WithEvents Result_TotalGas As System.Windows.Forms.Label
    Friend WithEvents Result_WeightTotalAir As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_ExtraLead As System.Windows.Forms.Label
    Friend WithEvents Result_ExtraLead As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_WeightOfGasUsed As System.Windows.Forms.Label
    Friend WithEvents Result_WeightOfGasUsed As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label_WeightGas As System.Windows.Forms.Label
    Friend WithEvents Result_WeightGas As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_CylinderWorkingPressure As System.Windows.Forms.TextBox
    Friend WithEvents Label_CylinderWorkingPressure As System.Windows.Forms.Label
    Friend WithEvents Caption_CylinderWorkingPressure As System.Windows.Forms.Label
    Friend WithEvents Label_Result_ValveManifoldWeight As System.Windows.Forms.Label
    Friend WithEvents Result_ValveManifoldWeight As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Imperial As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Metric As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Fresh As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Salt As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Button_Calculate As System.Windows.Forms.Button
    Friend WithEvents Button_ResetAll As System.Windows.Forms.Button
    Friend WithEvents Label_SG As System.Windows.Forms.Label
    Friend WithEvents Label_AmountOfGasUsed As System.Windows.Forms.Label
    Friend WithEvents Result_AmountOfGasUsed As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class
