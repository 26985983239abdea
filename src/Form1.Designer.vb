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
        Me.Lbltitle = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Lblprice6 = New System.Windows.Forms.Label()
        Me.Lblprice5 = New System.Windows.Forms.Label()
        Me.Lblprice4 = New System.Windows.Forms.Label()
        Me.Lblprice3 = New System.Windows.Forms.Label()
        Me.Lblprice2 = New System.Windows.Forms.Label()
        Me.Lblprice1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lblcompany1 = New System.Windows.Forms.Label()
        Me.Btnendday = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Lblowned2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Lblowned6 = New System.Windows.Forms.Label()
        Me.Lblowned5 = New System.Windows.Forms.Label()
        Me.Lblowned4 = New System.Windows.Forms.Label()
        Me.Lblowned3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Lblowned1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btnbuy = New System.Windows.Forms.Button()
        Me.btnsell = New System.Windows.Forms.Button()
        Me.btnsellall = New System.Windows.Forms.Button()
        Me.LblCash = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Btnsellsellsell = New System.Windows.Forms.Button()
        Me.Btnbuy10 = New System.Windows.Forms.Button()
        Me.Btnbuy100 = New System.Windows.Forms.Button()
        Me.Btnbuymany = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbltitle
        '
        Me.Lbltitle.AutoSize = True
        Me.Lbltitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbltitle.Location = New System.Drawing.Point(15, 9)
        Me.Lbltitle.Name = "Lbltitle"
        Me.Lbltitle.Size = New System.Drawing.Size(315, 31)
        Me.Lbltitle.TabIndex = 0
        Me.Lbltitle.Text = "Stock Market: The Game"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Lblprice6)
        Me.GroupBox1.Controls.Add(Me.Lblprice5)
        Me.GroupBox1.Controls.Add(Me.Lblprice4)
        Me.GroupBox1.Controls.Add(Me.Lblprice3)
        Me.GroupBox1.Controls.Add(Me.Lblprice2)
        Me.GroupBox1.Controls.Add(Me.Lblprice1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Lblcompany1)
        Me.GroupBox1.Location = New System.Drawing.Point(628, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 611)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current stock Prices"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(164, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Stock Price"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Business/ Resource"
        '
        'Lblprice6
        '
        Me.Lblprice6.AutoSize = True
        Me.Lblprice6.Location = New System.Drawing.Point(176, 223)
        Me.Lblprice6.Name = "Lblprice6"
        Me.Lblprice6.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice6.TabIndex = 7
        Me.Lblprice6.Text = "----------"
        '
        'Lblprice5
        '
        Me.Lblprice5.AutoSize = True
        Me.Lblprice5.Location = New System.Drawing.Point(176, 191)
        Me.Lblprice5.Name = "Lblprice5"
        Me.Lblprice5.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice5.TabIndex = 6
        Me.Lblprice5.Text = "----------"
        '
        'Lblprice4
        '
        Me.Lblprice4.AutoSize = True
        Me.Lblprice4.Location = New System.Drawing.Point(176, 158)
        Me.Lblprice4.Name = "Lblprice4"
        Me.Lblprice4.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice4.TabIndex = 5
        Me.Lblprice4.Text = "----------"
        '
        'Lblprice3
        '
        Me.Lblprice3.AutoSize = True
        Me.Lblprice3.Location = New System.Drawing.Point(176, 126)
        Me.Lblprice3.Name = "Lblprice3"
        Me.Lblprice3.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice3.TabIndex = 4
        Me.Lblprice3.Text = "----------"
        '
        'Lblprice2
        '
        Me.Lblprice2.AutoSize = True
        Me.Lblprice2.Location = New System.Drawing.Point(176, 94)
        Me.Lblprice2.Name = "Lblprice2"
        Me.Lblprice2.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice2.TabIndex = 3
        Me.Lblprice2.Text = "----------"
        '
        'Lblprice1
        '
        Me.Lblprice1.AutoSize = True
        Me.Lblprice1.Location = New System.Drawing.Point(176, 62)
        Me.Lblprice1.Name = "Lblprice1"
        Me.Lblprice1.Size = New System.Drawing.Size(37, 13)
        Me.Lblprice1.TabIndex = 2
        Me.Lblprice1.Text = "----------"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Yoogle"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "RockingStar Games"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Mapple Inc"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Simsung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Oil"
        '
        'Lblcompany1
        '
        Me.Lblcompany1.AutoSize = True
        Me.Lblcompany1.Location = New System.Drawing.Point(24, 62)
        Me.Lblcompany1.Name = "Lblcompany1"
        Me.Lblcompany1.Size = New System.Drawing.Size(29, 13)
        Me.Lblcompany1.TabIndex = 0
        Me.Lblcompany1.Text = "Gold"
        '
        'Btnendday
        '
        Me.Btnendday.Location = New System.Drawing.Point(21, 57)
        Me.Btnendday.Name = "Btnendday"
        Me.Btnendday.Size = New System.Drawing.Size(295, 23)
        Me.Btnendday.TabIndex = 2
        Me.Btnendday.Text = "Start"
        Me.Btnendday.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Gold", "Oil", "Simsung", "Mapple Inc", "RockingStar Games", "Yoogle"})
        Me.ComboBox1.Location = New System.Drawing.Point(178, 187)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Lblowned2)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Lblowned6)
        Me.GroupBox2.Controls.Add(Me.Lblowned5)
        Me.GroupBox2.Controls.Add(Me.Lblowned4)
        Me.GroupBox2.Controls.Add(Me.Lblowned3)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Lblowned1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(336, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(271, 611)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stock you own"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(147, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "You own"
        '
        'Lblowned2
        '
        Me.Lblowned2.AutoSize = True
        Me.Lblowned2.Location = New System.Drawing.Point(147, 94)
        Me.Lblowned2.Name = "Lblowned2"
        Me.Lblowned2.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned2.TabIndex = 16
        Me.Lblowned2.Text = "--------"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(147, 94)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 13
        '
        'Lblowned6
        '
        Me.Lblowned6.AutoSize = True
        Me.Lblowned6.Location = New System.Drawing.Point(147, 223)
        Me.Lblowned6.Name = "Lblowned6"
        Me.Lblowned6.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned6.TabIndex = 15
        Me.Lblowned6.Text = "--------"
        '
        'Lblowned5
        '
        Me.Lblowned5.AutoSize = True
        Me.Lblowned5.Location = New System.Drawing.Point(147, 191)
        Me.Lblowned5.Name = "Lblowned5"
        Me.Lblowned5.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned5.TabIndex = 14
        Me.Lblowned5.Text = "--------"
        '
        'Lblowned4
        '
        Me.Lblowned4.AutoSize = True
        Me.Lblowned4.Location = New System.Drawing.Point(147, 158)
        Me.Lblowned4.Name = "Lblowned4"
        Me.Lblowned4.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned4.TabIndex = 13
        Me.Lblowned4.Text = "--------"
        '
        'Lblowned3
        '
        Me.Lblowned3.AutoSize = True
        Me.Lblowned3.Location = New System.Drawing.Point(147, 126)
        Me.Lblowned3.Name = "Lblowned3"
        Me.Lblowned3.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned3.TabIndex = 12
        Me.Lblowned3.Text = "--------"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(147, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 13)
        Me.Label16.TabIndex = 7
        '
        'Lblowned1
        '
        Me.Lblowned1.AutoSize = True
        Me.Lblowned1.Location = New System.Drawing.Point(147, 62)
        Me.Lblowned1.Name = "Lblowned1"
        Me.Lblowned1.Size = New System.Drawing.Size(31, 13)
        Me.Lblowned1.TabIndex = 6
        Me.Lblowned1.Text = "--------"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Yoogle"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Mapple Inc"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 191)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "RockingStar Games"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Gold"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Oil"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Simsung"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Business/ Resource"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, 601)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(295, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Retire"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btnbuy
        '
        Me.Btnbuy.Enabled = False
        Me.Btnbuy.Location = New System.Drawing.Point(63, 258)
        Me.Btnbuy.Name = "Btnbuy"
        Me.Btnbuy.Size = New System.Drawing.Size(75, 23)
        Me.Btnbuy.TabIndex = 7
        Me.Btnbuy.Text = "Buy 1"
        Me.Btnbuy.UseVisualStyleBackColor = True
        '
        'btnsell
        '
        Me.btnsell.Enabled = False
        Me.btnsell.Location = New System.Drawing.Point(213, 229)
        Me.btnsell.Name = "btnsell"
        Me.btnsell.Size = New System.Drawing.Size(75, 23)
        Me.btnsell.TabIndex = 8
        Me.btnsell.Text = "Sell 1"
        Me.btnsell.UseVisualStyleBackColor = True
        '
        'btnsellall
        '
        Me.btnsellall.Enabled = False
        Me.btnsellall.Location = New System.Drawing.Point(213, 258)
        Me.btnsellall.Name = "btnsellall"
        Me.btnsellall.Size = New System.Drawing.Size(75, 23)
        Me.btnsellall.TabIndex = 9
        Me.btnsellall.Text = "Sell All"
        Me.btnsellall.UseVisualStyleBackColor = True
        '
        'LblCash
        '
        Me.LblCash.AutoSize = True
        Me.LblCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCash.Location = New System.Drawing.Point(27, 110)
        Me.LblCash.Name = "LblCash"
        Me.LblCash.Size = New System.Drawing.Size(158, 25)
        Me.LblCash.TabIndex = 10
        Me.LblCash.Text = "Cash: £-----------"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(178, 155)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 20)
        Me.TextBox1.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(30, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(142, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "How much stock to Buy/Sell"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(30, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Which stock to Buy/Sell"
        '
        'Btnsellsellsell
        '
        Me.Btnsellsellsell.Enabled = False
        Me.Btnsellsellsell.Location = New System.Drawing.Point(213, 287)
        Me.Btnsellsellsell.Name = "Btnsellsellsell"
        Me.Btnsellsellsell.Size = New System.Drawing.Size(75, 37)
        Me.Btnsellsellsell.TabIndex = 14
        Me.Btnsellsellsell.Text = "Sell Everything"
        Me.Btnsellsellsell.UseVisualStyleBackColor = True
        '
        'Btnbuy10
        '
        Me.Btnbuy10.Location = New System.Drawing.Point(63, 287)
        Me.Btnbuy10.Name = "Btnbuy10"
        Me.Btnbuy10.Size = New System.Drawing.Size(75, 23)
        Me.Btnbuy10.TabIndex = 15
        Me.Btnbuy10.Text = "Buy 10"
        Me.Btnbuy10.UseVisualStyleBackColor = True
        '
        'Btnbuy100
        '
        Me.Btnbuy100.Location = New System.Drawing.Point(63, 316)
        Me.Btnbuy100.Name = "Btnbuy100"
        Me.Btnbuy100.Size = New System.Drawing.Size(75, 23)
        Me.Btnbuy100.TabIndex = 16
        Me.Btnbuy100.Text = "Buy 100"
        Me.Btnbuy100.UseVisualStyleBackColor = True
        '
        'Btnbuymany
        '
        Me.Btnbuymany.Location = New System.Drawing.Point(63, 229)
        Me.Btnbuymany.Name = "Btnbuymany"
        Me.Btnbuymany.Size = New System.Drawing.Size(75, 23)
        Me.Btnbuymany.TabIndex = 17
        Me.Btnbuymany.Text = "Buy Many"
        Me.Btnbuymany.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 639)
        Me.Controls.Add(Me.Btnbuymany)
        Me.Controls.Add(Me.Btnbuy100)
        Me.Controls.Add(Me.Btnbuy10)
        Me.Controls.Add(Me.Btnsellsellsell)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LblCash)
        Me.Controls.Add(Me.btnsellall)
        Me.Controls.Add(Me.btnsell)
        Me.Controls.Add(Me.Btnbuy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Btnendday)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbltitle)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbltitle As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lblprice1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lblcompany1 As System.Windows.Forms.Label
    Friend WithEvents Btnendday As System.Windows.Forms.Button
    Friend WithEvents Lblprice6 As System.Windows.Forms.Label
    Friend WithEvents Lblprice5 As System.Windows.Forms.Label
    Friend WithEvents Lblprice4 As System.Windows.Forms.Label
    Friend WithEvents Lblprice3 As System.Windows.Forms.Label
    Friend WithEvents Lblprice2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Lblowned2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Lblowned6 As System.Windows.Forms.Label
    Friend WithEvents Lblowned5 As System.Windows.Forms.Label
    Friend WithEvents Lblowned4 As System.Windows.Forms.Label
    Friend WithEvents Lblowned3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Lblowned1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btnbuy As System.Windows.Forms.Button
    Friend WithEvents btnsell As System.Windows.Forms.Button
    Friend WithEvents btnsellall As System.Windows.Forms.Button
    Friend WithEvents LblCash As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Btnsellsellsell As System.Windows.Forms.Button
    Friend WithEvents Btnbuy10 As System.Windows.Forms.Button
    Friend WithEvents Btnbuy100 As System.Windows.Forms.Button
    Friend WithEvents Btnbuymany As System.Windows.Forms.Button

End Class
