<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.total5cents = New System.Windows.Forms.Label()
        Me.total10cents = New System.Windows.Forms.Label()
        Me.total20cents = New System.Windows.Forms.Label()
        Me.total50cents = New System.Windows.Forms.Label()
        Me.total1dollar = New System.Windows.Forms.Label()
        Me.total2dollar = New System.Windows.Forms.Label()
        Me.total5dollar = New System.Windows.Forms.Label()
        Me.total10dollar = New System.Windows.Forms.Label()
        Me.total20dollar = New System.Windows.Forms.Label()
        Me.total50dollar = New System.Windows.Forms.Label()
        Me.total100dollar = New System.Windows.Forms.Label()
        Me.input5cents = New System.Windows.Forms.NumericUpDown()
        Me.input10cents = New System.Windows.Forms.NumericUpDown()
        Me.input20cents = New System.Windows.Forms.NumericUpDown()
        Me.input50cents = New System.Windows.Forms.NumericUpDown()
        Me.input1dollar = New System.Windows.Forms.NumericUpDown()
        Me.input2dollar = New System.Windows.Forms.NumericUpDown()
        Me.input5dollar = New System.Windows.Forms.NumericUpDown()
        Me.input10dollar = New System.Windows.Forms.NumericUpDown()
        Me.input20dollar = New System.Windows.Forms.NumericUpDown()
        Me.input50dollar = New System.Windows.Forms.NumericUpDown()
        Me.input100dollar = New System.Windows.Forms.NumericUpDown()
        Me.lblGrandTotal = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        CType(Me.input5cents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input10cents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input20cents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input50cents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input1dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input2dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input5dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input10dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input20dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input50dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.input100dollar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(204, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cash Calculator"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(66, 362)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 29)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "$2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(66, 304)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 29)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "$1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 251)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "50 cents"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(34, 191)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 26)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "20 cents"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 133)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 26)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "10 cents"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(34, 80)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 26)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "5 cents"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(347, 81)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 29)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "$5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(347, 137)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 29)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "$10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(347, 197)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 29)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "$20"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(347, 250)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 29)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "$50"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(347, 302)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 29)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "$100"
        '
        'total5cents
        '
        Me.total5cents.AutoSize = True
        Me.total5cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total5cents.ForeColor = System.Drawing.Color.Blue
        Me.total5cents.Location = New System.Drawing.Point(233, 80)
        Me.total5cents.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total5cents.Name = "total5cents"
        Me.total5cents.Size = New System.Drawing.Size(77, 29)
        Me.total5cents.TabIndex = 25
        Me.total5cents.Text = "$ 0.00"
        '
        'total10cents
        '
        Me.total10cents.AutoSize = True
        Me.total10cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total10cents.ForeColor = System.Drawing.Color.Blue
        Me.total10cents.Location = New System.Drawing.Point(233, 137)
        Me.total10cents.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total10cents.Name = "total10cents"
        Me.total10cents.Size = New System.Drawing.Size(77, 29)
        Me.total10cents.TabIndex = 26
        Me.total10cents.Text = "$ 0.00"
        '
        'total20cents
        '
        Me.total20cents.AutoSize = True
        Me.total20cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total20cents.ForeColor = System.Drawing.Color.Blue
        Me.total20cents.Location = New System.Drawing.Point(233, 191)
        Me.total20cents.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total20cents.Name = "total20cents"
        Me.total20cents.Size = New System.Drawing.Size(77, 29)
        Me.total20cents.TabIndex = 27
        Me.total20cents.Text = "$ 0.00"
        '
        'total50cents
        '
        Me.total50cents.AutoSize = True
        Me.total50cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total50cents.ForeColor = System.Drawing.Color.Blue
        Me.total50cents.Location = New System.Drawing.Point(233, 249)
        Me.total50cents.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total50cents.Name = "total50cents"
        Me.total50cents.Size = New System.Drawing.Size(77, 29)
        Me.total50cents.TabIndex = 28
        Me.total50cents.Text = "$ 0.00"
        '
        'total1dollar
        '
        Me.total1dollar.AutoSize = True
        Me.total1dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total1dollar.ForeColor = System.Drawing.Color.Blue
        Me.total1dollar.Location = New System.Drawing.Point(233, 304)
        Me.total1dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total1dollar.Name = "total1dollar"
        Me.total1dollar.Size = New System.Drawing.Size(77, 29)
        Me.total1dollar.TabIndex = 29
        Me.total1dollar.Text = "$ 0.00"
        '
        'total2dollar
        '
        Me.total2dollar.AutoSize = True
        Me.total2dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total2dollar.ForeColor = System.Drawing.Color.Blue
        Me.total2dollar.Location = New System.Drawing.Point(233, 362)
        Me.total2dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total2dollar.Name = "total2dollar"
        Me.total2dollar.Size = New System.Drawing.Size(77, 29)
        Me.total2dollar.TabIndex = 30
        Me.total2dollar.Text = "$ 0.00"
        '
        'total5dollar
        '
        Me.total5dollar.AutoSize = True
        Me.total5dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total5dollar.ForeColor = System.Drawing.Color.Blue
        Me.total5dollar.Location = New System.Drawing.Point(520, 81)
        Me.total5dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total5dollar.Name = "total5dollar"
        Me.total5dollar.Size = New System.Drawing.Size(77, 29)
        Me.total5dollar.TabIndex = 31
        Me.total5dollar.Text = "$ 0.00"
        '
        'total10dollar
        '
        Me.total10dollar.AutoSize = True
        Me.total10dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total10dollar.ForeColor = System.Drawing.Color.Blue
        Me.total10dollar.Location = New System.Drawing.Point(520, 138)
        Me.total10dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total10dollar.Name = "total10dollar"
        Me.total10dollar.Size = New System.Drawing.Size(77, 29)
        Me.total10dollar.TabIndex = 32
        Me.total10dollar.Text = "$ 0.00"
        '
        'total20dollar
        '
        Me.total20dollar.AutoSize = True
        Me.total20dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total20dollar.ForeColor = System.Drawing.Color.Blue
        Me.total20dollar.Location = New System.Drawing.Point(520, 192)
        Me.total20dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total20dollar.Name = "total20dollar"
        Me.total20dollar.Size = New System.Drawing.Size(77, 29)
        Me.total20dollar.TabIndex = 33
        Me.total20dollar.Text = "$ 0.00"
        '
        'total50dollar
        '
        Me.total50dollar.AutoSize = True
        Me.total50dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total50dollar.ForeColor = System.Drawing.Color.Blue
        Me.total50dollar.Location = New System.Drawing.Point(520, 250)
        Me.total50dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total50dollar.Name = "total50dollar"
        Me.total50dollar.Size = New System.Drawing.Size(77, 29)
        Me.total50dollar.TabIndex = 34
        Me.total50dollar.Text = "$ 0.00"
        '
        'total100dollar
        '
        Me.total100dollar.AutoSize = True
        Me.total100dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total100dollar.ForeColor = System.Drawing.Color.Blue
        Me.total100dollar.Location = New System.Drawing.Point(520, 302)
        Me.total100dollar.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total100dollar.Name = "total100dollar"
        Me.total100dollar.Size = New System.Drawing.Size(77, 29)
        Me.total100dollar.TabIndex = 35
        Me.total100dollar.Text = "$ 0.00"
        '
        'input5cents
        '
        Me.input5cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input5cents.Location = New System.Drawing.Point(141, 76)
        Me.input5cents.Margin = New System.Windows.Forms.Padding(4)
        Me.input5cents.Name = "input5cents"
        Me.input5cents.Size = New System.Drawing.Size(68, 38)
        Me.input5cents.TabIndex = 36
        '
        'input10cents
        '
        Me.input10cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input10cents.Location = New System.Drawing.Point(141, 132)
        Me.input10cents.Margin = New System.Windows.Forms.Padding(4)
        Me.input10cents.Name = "input10cents"
        Me.input10cents.Size = New System.Drawing.Size(68, 38)
        Me.input10cents.TabIndex = 37
        '
        'input20cents
        '
        Me.input20cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input20cents.Location = New System.Drawing.Point(141, 187)
        Me.input20cents.Margin = New System.Windows.Forms.Padding(4)
        Me.input20cents.Name = "input20cents"
        Me.input20cents.Size = New System.Drawing.Size(68, 38)
        Me.input20cents.TabIndex = 38
        '
        'input50cents
        '
        Me.input50cents.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input50cents.Location = New System.Drawing.Point(141, 245)
        Me.input50cents.Margin = New System.Windows.Forms.Padding(4)
        Me.input50cents.Name = "input50cents"
        Me.input50cents.Size = New System.Drawing.Size(68, 38)
        Me.input50cents.TabIndex = 39
        '
        'input1dollar
        '
        Me.input1dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input1dollar.Location = New System.Drawing.Point(141, 300)
        Me.input1dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input1dollar.Name = "input1dollar"
        Me.input1dollar.Size = New System.Drawing.Size(68, 38)
        Me.input1dollar.TabIndex = 40
        '
        'input2dollar
        '
        Me.input2dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input2dollar.Location = New System.Drawing.Point(141, 358)
        Me.input2dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input2dollar.Name = "input2dollar"
        Me.input2dollar.Size = New System.Drawing.Size(68, 38)
        Me.input2dollar.TabIndex = 41
        '
        'input5dollar
        '
        Me.input5dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input5dollar.Location = New System.Drawing.Point(420, 78)
        Me.input5dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input5dollar.Name = "input5dollar"
        Me.input5dollar.Size = New System.Drawing.Size(62, 38)
        Me.input5dollar.TabIndex = 42
        '
        'input10dollar
        '
        Me.input10dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input10dollar.Location = New System.Drawing.Point(420, 133)
        Me.input10dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input10dollar.Name = "input10dollar"
        Me.input10dollar.Size = New System.Drawing.Size(62, 38)
        Me.input10dollar.TabIndex = 43
        '
        'input20dollar
        '
        Me.input20dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input20dollar.Location = New System.Drawing.Point(420, 188)
        Me.input20dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input20dollar.Name = "input20dollar"
        Me.input20dollar.Size = New System.Drawing.Size(62, 38)
        Me.input20dollar.TabIndex = 44
        '
        'input50dollar
        '
        Me.input50dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input50dollar.Location = New System.Drawing.Point(420, 246)
        Me.input50dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input50dollar.Name = "input50dollar"
        Me.input50dollar.Size = New System.Drawing.Size(62, 38)
        Me.input50dollar.TabIndex = 45
        '
        'input100dollar
        '
        Me.input100dollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input100dollar.Location = New System.Drawing.Point(420, 302)
        Me.input100dollar.Margin = New System.Windows.Forms.Padding(4)
        Me.input100dollar.Name = "input100dollar"
        Me.input100dollar.Size = New System.Drawing.Size(62, 38)
        Me.input100dollar.TabIndex = 46
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.AutoSize = True
        Me.lblGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrandTotal.Location = New System.Drawing.Point(354, 463)
        Me.lblGrandTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(22, 29)
        Me.lblGrandTotal.TabIndex = 48
        Me.lblGrandTotal.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(232, 462)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 31)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "Total ="
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(420, 377)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(121, 38)
        Me.btnReset.TabIndex = 49
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 554)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lblGrandTotal)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.input100dollar)
        Me.Controls.Add(Me.input50dollar)
        Me.Controls.Add(Me.input20dollar)
        Me.Controls.Add(Me.input10dollar)
        Me.Controls.Add(Me.input5dollar)
        Me.Controls.Add(Me.input2dollar)
        Me.Controls.Add(Me.input1dollar)
        Me.Controls.Add(Me.input50cents)
        Me.Controls.Add(Me.input20cents)
        Me.Controls.Add(Me.input10cents)
        Me.Controls.Add(Me.input5cents)
        Me.Controls.Add(Me.total100dollar)
        Me.Controls.Add(Me.total50dollar)
        Me.Controls.Add(Me.total20dollar)
        Me.Controls.Add(Me.total10dollar)
        Me.Controls.Add(Me.total5dollar)
        Me.Controls.Add(Me.total2dollar)
        Me.Controls.Add(Me.total1dollar)
        Me.Controls.Add(Me.total50cents)
        Me.Controls.Add(Me.total20cents)
        Me.Controls.Add(Me.total10cents)
        Me.Controls.Add(Me.total5cents)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "Cash Calculator"
        CType(Me.input5cents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input10cents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input20cents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input50cents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input1dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input2dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input5dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input10dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input20dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input50dollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.input100dollar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents total5cents As System.Windows.Forms.Label
    Friend WithEvents total10cents As System.Windows.Forms.Label
    Friend WithEvents total20cents As System.Windows.Forms.Label
    Friend WithEvents total50cents As System.Windows.Forms.Label
    Friend WithEvents total1dollar As System.Windows.Forms.Label
    Friend WithEvents total2dollar As System.Windows.Forms.Label
    Friend WithEvents total5dollar As System.Windows.Forms.Label
    Friend WithEvents total10dollar As System.Windows.Forms.Label
    Friend WithEvents total20dollar As System.Windows.Forms.Label
    Friend WithEvents total50dollar As System.Windows.Forms.Label
    Friend WithEvents total100dollar As System.Windows.Forms.Label
    Friend WithEvents input5cents As System.Windows.Forms.NumericUpDown
    Friend WithEvents input10cents As System.Windows.Forms.NumericUpDown
    Friend WithEvents input20cents As System.Windows.Forms.NumericUpDown
    Friend WithEvents input50cents As System.Windows.Forms.NumericUpDown
    Friend WithEvents input1dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input2dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input5dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input10dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input20dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input50dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents input100dollar As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button

End Class
