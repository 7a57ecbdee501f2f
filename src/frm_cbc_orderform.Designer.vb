<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_orderform
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_orderform))
        Me.Panel_Order = New System.Windows.Forms.Panel()
        Me.Panel_Price_Total = New System.Windows.Forms.Panel()
        Me.Label_R_Price_Total = New System.Windows.Forms.Label()
        Me.Label_Unit_Price_Total = New System.Windows.Forms.Label()
        Me.Label_Price_Total = New System.Windows.Forms.Label()
        Me.Panel_Price_U = New System.Windows.Forms.Panel()
        Me.Label_R_Price_U = New System.Windows.Forms.Label()
        Me.Label_Unit_Price_U = New System.Windows.Forms.Label()
        Me.Label_Price_U = New System.Windows.Forms.Label()
        Me.Panel_Order_U = New System.Windows.Forms.Panel()
        Me.Label_Order_U2 = New System.Windows.Forms.Label()
        Me.TextBox_U = New System.Windows.Forms.TextBox()
        Me.Label_Order_U1 = New System.Windows.Forms.Label()
        Me.Panel_Price_L = New System.Windows.Forms.Panel()
        Me.Label_R_Price_L = New System.Windows.Forms.Label()
        Me.Label_Unit_Price_L = New System.Windows.Forms.Label()
        Me.Label_Price_L = New System.Windows.Forms.Label()
        Me.Panel_Order_L = New System.Windows.Forms.Panel()
        Me.Label_Order_L2 = New System.Windows.Forms.Label()
        Me.TextBox_L = New System.Windows.Forms.TextBox()
        Me.Label_Order_L1 = New System.Windows.Forms.Label()
        Me.Label_Order = New System.Windows.Forms.Label()
        Me.Panel_CustomerData = New System.Windows.Forms.Panel()
        Me.Panel_CusNo = New System.Windows.Forms.Panel()
        Me.Label_R_CusNo = New System.Windows.Forms.Label()
        Me.Label_CusNo = New System.Windows.Forms.Label()
        Me.Panel_Register = New System.Windows.Forms.Panel()
        Me.TextBox_Register = New System.Windows.Forms.TextBox()
        Me.Label_Register = New System.Windows.Forms.Label()
        Me.Panel_EMail = New System.Windows.Forms.Panel()
        Me.TextBox_EMail = New System.Windows.Forms.TextBox()
        Me.Label_EMail = New System.Windows.Forms.Label()
        Me.Panel_Country = New System.Windows.Forms.Panel()
        Me.TextBox_Country = New System.Windows.Forms.TextBox()
        Me.Label_Country = New System.Windows.Forms.Label()
        Me.Panel_Address = New System.Windows.Forms.Panel()
        Me.TextBox_Place = New System.Windows.Forms.TextBox()
        Me.TextBox_ZIP_Code = New System.Windows.Forms.TextBox()
        Me.Label_Address = New System.Windows.Forms.Label()
        Me.Panel_Street = New System.Windows.Forms.Panel()
        Me.TextBox_Street = New System.Windows.Forms.TextBox()
        Me.Label_Street = New System.Windows.Forms.Label()
        Me.Panel_Name = New System.Windows.Forms.Panel()
        Me.TextBox_Surname = New System.Windows.Forms.TextBox()
        Me.TextBox_FirstName = New System.Windows.Forms.TextBox()
        Me.TextBox_Title = New System.Windows.Forms.TextBox()
        Me.Label_Name = New System.Windows.Forms.Label()
        Me.Panel_Company = New System.Windows.Forms.Panel()
        Me.TextBox_Company = New System.Windows.Forms.TextBox()
        Me.Label_Company = New System.Windows.Forms.Label()
        Me.Label_CustomerData = New System.Windows.Forms.Label()
        Me.Panel_Payment = New System.Windows.Forms.Panel()
        Me.Label_Pay1_2 = New System.Windows.Forms.Label()
        Me.Label_Pay2_1 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label_Pay1_1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label_Payment = New System.Windows.Forms.Label()
        Me.Panel_Misc = New System.Windows.Forms.Panel()
        Me.TextBox_Remarks = New System.Windows.Forms.TextBox()
        Me.Panel_Remarks = New System.Windows.Forms.Panel()
        Me.Label_Remarks = New System.Windows.Forms.Label()
        Me.Panel_InfoMail = New System.Windows.Forms.Panel()
        Me.CheckBox_InfoMail = New System.Windows.Forms.CheckBox()
        Me.Label_Misc = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Button_OrderForm = New System.Windows.Forms.Button()
        Me.Button_PriceList = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_EMail = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Label_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Order.SuspendLayout()
        Me.Panel_Price_Total.SuspendLayout()
        Me.Panel_Price_U.SuspendLayout()
        Me.Panel_Order_U.SuspendLayout()
        Me.Panel_Price_L.SuspendLayout()
        Me.Panel_Order_L.SuspendLayout()
        Me.Panel_CustomerData.SuspendLayout()
        Me.Panel_CusNo.SuspendLayout()
        Me.Panel_Register.SuspendLayout()
        Me.Panel_EMail.SuspendLayout()
        Me.Panel_Country.SuspendLayout()
        Me.Panel_Address.SuspendLayout()
        Me.Panel_Street.SuspendLayout()
        Me.Panel_Name.SuspendLayout()
        Me.Panel_Company.SuspendLayout()
        Me.Panel_Payment.SuspendLayout()
        Me.Panel_Misc.SuspendLayout()
        Me.Panel_Remarks.SuspendLayout()
        Me.Panel_InfoMail.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Order
        '
        Me.Panel_Order.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Order.Controls.Add(Me.Panel_Price_Total)
        Me.Panel_Order.Controls.Add(Me.Panel_Price_U)
        Me.Panel_Order.Controls.Add(Me.Panel_Order_U)
        Me.Panel_Order.Controls.Add(Me.Panel_Price_L)
        Me.Panel_Order.Controls.Add(Me.Panel_Order_L)
        Me.Panel_Order.Controls.Add(Me.Label_Order)
        Me.Panel_Order.Location = New System.Drawing.Point(2, 39)
        Me.Panel_Order.Name = "Panel_Order"
        Me.Panel_Order.Size = New System.Drawing.Size(730, 108)
        Me.Panel_Order.TabIndex = 6
        '
        'Panel_Price_Total
        '
        Me.Panel_Price_Total.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_Price_Total.Controls.Add(Me.Label_R_Price_Total)
        Me.Panel_Price_Total.Controls.Add(Me.Label_Unit_Price_Total)
        Me.Panel_Price_Total.Controls.Add(Me.Label_Price_Total)
        Me.Panel_Price_Total.Location = New System.Drawing.Point(520, 76)
        Me.Panel_Price_Total.Name = "Panel_Price_Total"
        Me.Panel_Price_Total.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Price_Total.TabIndex = 100
        '
        'Label_R_Price_Total
        '
        Me.Label_R_Price_Total.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Price_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R_Price_Total.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Price_Total.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_R_Price_Total.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_R_Price_Total.Location = New System.Drawing.Point(115, 0)
        Me.Label_R_Price_Total.Name = "Label_R_Price_Total"
        Me.Label_R_Price_Total.Size = New System.Drawing.Size(58, 22)
        Me.Label_R_Price_Total.TabIndex = 5
        Me.Label_R_Price_Total.Text = "949,90"
        Me.Label_R_Price_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Price_Total
        '
        Me.Label_Unit_Price_Total.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Price_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Price_Total.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Price_Total.Location = New System.Drawing.Point(175, 2)
        Me.Label_Unit_Price_Total.Name = "Label_Unit_Price_Total"
        Me.Label_Unit_Price_Total.Size = New System.Drawing.Size(20, 18)
        Me.Label_Unit_Price_Total.TabIndex = 4
        Me.Label_Unit_Price_Total.Text = "€"
        Me.Label_Unit_Price_Total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Price_Total
        '
        Me.Label_Price_Total.BackColor = System.Drawing.Color.Transparent
        Me.Label_Price_Total.ForeColor = System.Drawing.Color.Black
        Me.Label_Price_Total.Location = New System.Drawing.Point(5, 2)
        Me.Label_Price_Total.Name = "Label_Price_Total"
        Me.Label_Price_Total.Size = New System.Drawing.Size(114, 18)
        Me.Label_Price_Total.TabIndex = 0
        Me.Label_Price_Total.Text = "_Gesamtpreis:"
        Me.Label_Price_Total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Price_U
        '
        Me.Panel_Price_U.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_Price_U.Controls.Add(Me.Label_R_Price_U)
        Me.Panel_Price_U.Controls.Add(Me.Label_Unit_Price_U)
        Me.Panel_Price_U.Controls.Add(Me.Label_Price_U)
        Me.Panel_Price_U.Location = New System.Drawing.Point(520, 53)
        Me.Panel_Price_U.Name = "Panel_Price_U"
        Me.Panel_Price_U.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Price_U.TabIndex = 99
        '
        'Label_R_Price_U
        '
        Me.Label_R_Price_U.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Price_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R_Price_U.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Price_U.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_R_Price_U.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_R_Price_U.Location = New System.Drawing.Point(115, 0)
        Me.Label_R_Price_U.Name = "Label_R_Price_U"
        Me.Label_R_Price_U.Size = New System.Drawing.Size(58, 22)
        Me.Label_R_Price_U.TabIndex = 5
        Me.Label_R_Price_U.Text = "24,90"
        Me.Label_R_Price_U.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Price_U
        '
        Me.Label_Unit_Price_U.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Price_U.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Price_U.Location = New System.Drawing.Point(175, 2)
        Me.Label_Unit_Price_U.Name = "Label_Unit_Price_U"
        Me.Label_Unit_Price_U.Size = New System.Drawing.Size(20, 18)
        Me.Label_Unit_Price_U.TabIndex = 4
        Me.Label_Unit_Price_U.Text = "€"
        Me.Label_Unit_Price_U.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Price_U
        '
        Me.Label_Price_U.BackColor = System.Drawing.Color.Transparent
        Me.Label_Price_U.ForeColor = System.Drawing.Color.Black
        Me.Label_Price_U.Location = New System.Drawing.Point(5, 2)
        Me.Label_Price_U.Name = "Label_Price_U"
        Me.Label_Price_U.Size = New System.Drawing.Size(114, 18)
        Me.Label_Price_U.TabIndex = 0
        Me.Label_Price_U.Text = "_Preis pro Lizenz:"
        Me.Label_Price_U.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Order_U
        '
        Me.Panel_Order_U.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Order_U.Controls.Add(Me.Label_Order_U2)
        Me.Panel_Order_U.Controls.Add(Me.TextBox_U)
        Me.Panel_Order_U.Controls.Add(Me.Label_Order_U1)
        Me.Panel_Order_U.Location = New System.Drawing.Point(10, 53)
        Me.Panel_Order_U.Name = "Panel_Order_U"
        Me.Panel_Order_U.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Order_U.TabIndex = 98
        '
        'Label_Order_U2
        '
        Me.Label_Order_U2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Order_U2.ForeColor = System.Drawing.Color.Black
        Me.Label_Order_U2.Location = New System.Drawing.Point(216, 2)
        Me.Label_Order_U2.Name = "Label_Order_U2"
        Me.Label_Order_U2.Size = New System.Drawing.Size(280, 18)
        Me.Label_Order_U2.TabIndex = 2
        Me.Label_Order_U2.Text = "_Update(s) von Calculator for Belt Conveyors 3.x"
        Me.Label_Order_U2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_U
        '
        Me.TextBox_U.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_U.ForeColor = System.Drawing.Color.Black
        Me.TextBox_U.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_U.MaxLength = 3
        Me.TextBox_U.Name = "TextBox_U"
        Me.TextBox_U.ShortcutsEnabled = False
        Me.TextBox_U.Size = New System.Drawing.Size(24, 20)
        Me.TextBox_U.TabIndex = 4
        Me.TextBox_U.Text = "199"
        Me.TextBox_U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Order_U1
        '
        Me.Label_Order_U1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Order_U1.ForeColor = System.Drawing.Color.Black
        Me.Label_Order_U1.Location = New System.Drawing.Point(5, 2)
        Me.Label_Order_U1.Name = "Label_Order_U1"
        Me.Label_Order_U1.Size = New System.Drawing.Size(185, 18)
        Me.Label_Order_U1.TabIndex = 0
        Me.Label_Order_U1.Text = "_Hiermit bestelle ich (Anzahl)"
        Me.Label_Order_U1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Price_L
        '
        Me.Panel_Price_L.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_Price_L.Controls.Add(Me.Label_R_Price_L)
        Me.Panel_Price_L.Controls.Add(Me.Label_Unit_Price_L)
        Me.Panel_Price_L.Controls.Add(Me.Label_Price_L)
        Me.Panel_Price_L.Location = New System.Drawing.Point(520, 30)
        Me.Panel_Price_L.Name = "Panel_Price_L"
        Me.Panel_Price_L.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Price_L.TabIndex = 97
        '
        'Label_R_Price_L
        '
        Me.Label_R_Price_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Price_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R_Price_L.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Price_L.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_R_Price_L.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_R_Price_L.Location = New System.Drawing.Point(115, 0)
        Me.Label_R_Price_L.Name = "Label_R_Price_L"
        Me.Label_R_Price_L.Size = New System.Drawing.Size(58, 22)
        Me.Label_R_Price_L.TabIndex = 5
        Me.Label_R_Price_L.Text = "49,90"
        Me.Label_R_Price_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Price_L
        '
        Me.Label_Unit_Price_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Price_L.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Price_L.Location = New System.Drawing.Point(175, 2)
        Me.Label_Unit_Price_L.Name = "Label_Unit_Price_L"
        Me.Label_Unit_Price_L.Size = New System.Drawing.Size(20, 18)
        Me.Label_Unit_Price_L.TabIndex = 4
        Me.Label_Unit_Price_L.Text = "€"
        Me.Label_Unit_Price_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Price_L
        '
        Me.Label_Price_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_Price_L.ForeColor = System.Drawing.Color.Black
        Me.Label_Price_L.Location = New System.Drawing.Point(5, 2)
        Me.Label_Price_L.Name = "Label_Price_L"
        Me.Label_Price_L.Size = New System.Drawing.Size(114, 18)
        Me.Label_Price_L.TabIndex = 0
        Me.Label_Price_L.Text = "_Preis pro Lizenz:"
        Me.Label_Price_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Order_L
        '
        Me.Panel_Order_L.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Order_L.Controls.Add(Me.Label_Order_L2)
        Me.Panel_Order_L.Controls.Add(Me.TextBox_L)
        Me.Panel_Order_L.Controls.Add(Me.Label_Order_L1)
        Me.Panel_Order_L.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Order_L.Name = "Panel_Order_L"
        Me.Panel_Order_L.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Order_L.TabIndex = 96
        '
        'Label_Order_L2
        '
        Me.Label_Order_L2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Order_L2.ForeColor = System.Drawing.Color.Black
        Me.Label_Order_L2.Location = New System.Drawing.Point(216, 2)
        Me.Label_Order_L2.Name = "Label_Order_L2"
        Me.Label_Order_L2.Size = New System.Drawing.Size(280, 18)
        Me.Label_Order_L2.TabIndex = 2
        Me.Label_Order_L2.Text = "_Lizenz(en) von Calculator for Belt Conveyors 4.0"
        Me.Label_Order_L2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_L
        '
        Me.TextBox_L.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_L.ForeColor = System.Drawing.Color.Black
        Me.TextBox_L.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_L.MaxLength = 3
        Me.TextBox_L.Name = "TextBox_L"
        Me.TextBox_L.ShortcutsEnabled = False
        Me.TextBox_L.Size = New System.Drawing.Size(24, 20)
        Me.TextBox_L.TabIndex = 4
        Me.TextBox_L.Text = "199"
        Me.TextBox_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Order_L1
        '
        Me.Label_Order_L1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Order_L1.ForeColor = System.Drawing.Color.Black
        Me.Label_Order_L1.Location = New System.Drawing.Point(5, 2)
        Me.Label_Order_L1.Name = "Label_Order_L1"
        Me.Label_Order_L1.Size = New System.Drawing.Size(185, 18)
        Me.Label_Order_L1.TabIndex = 0
        Me.Label_Order_L1.Text = "_Hiermit bestelle ich (Anzahl)"
        Me.Label_Order_L1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Order
        '
        Me.Label_Order.AutoSize = True
        Me.Label_Order.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Order.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Order.Location = New System.Drawing.Point(6, 6)
        Me.Label_Order.Name = "Label_Order"
        Me.Label_Order.Size = New System.Drawing.Size(88, 19)
        Me.Label_Order.TabIndex = 91
        Me.Label_Order.Text = "_Bestellung"
        '
        'Panel_CustomerData
        '
        Me.Panel_CustomerData.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_CustomerData.Controls.Add(Me.Panel_CusNo)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Register)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_EMail)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Country)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Address)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Street)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Name)
        Me.Panel_CustomerData.Controls.Add(Me.Panel_Company)
        Me.Panel_CustomerData.Controls.Add(Me.Label_CustomerData)
        Me.Panel_CustomerData.Location = New System.Drawing.Point(2, 149)
        Me.Panel_CustomerData.Name = "Panel_CustomerData"
        Me.Panel_CustomerData.Size = New System.Drawing.Size(730, 200)
        Me.Panel_CustomerData.TabIndex = 7
        '
        'Panel_CusNo
        '
        Me.Panel_CusNo.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_CusNo.Controls.Add(Me.Label_R_CusNo)
        Me.Panel_CusNo.Controls.Add(Me.Label_CusNo)
        Me.Panel_CusNo.Location = New System.Drawing.Point(520, 31)
        Me.Panel_CusNo.Name = "Panel_CusNo"
        Me.Panel_CusNo.Size = New System.Drawing.Size(200, 22)
        Me.Panel_CusNo.TabIndex = 110
        '
        'Label_R_CusNo
        '
        Me.Label_R_CusNo.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_CusNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R_CusNo.ForeColor = System.Drawing.Color.Black
        Me.Label_R_CusNo.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_R_CusNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_R_CusNo.Location = New System.Drawing.Point(115, 0)
        Me.Label_R_CusNo.Name = "Label_R_CusNo"
        Me.Label_R_CusNo.Size = New System.Drawing.Size(84, 22)
        Me.Label_R_CusNo.TabIndex = 5
        Me.Label_R_CusNo.Text = "88888"
        Me.Label_R_CusNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CusNo
        '
        Me.Label_CusNo.BackColor = System.Drawing.Color.Transparent
        Me.Label_CusNo.ForeColor = System.Drawing.Color.Black
        Me.Label_CusNo.Location = New System.Drawing.Point(5, 2)
        Me.Label_CusNo.Name = "Label_CusNo"
        Me.Label_CusNo.Size = New System.Drawing.Size(114, 18)
        Me.Label_CusNo.TabIndex = 0
        Me.Label_CusNo.Text = "_Ihre Kunden-Nr.:"
        Me.Label_CusNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Register
        '
        Me.Panel_Register.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Register.Controls.Add(Me.TextBox_Register)
        Me.Panel_Register.Controls.Add(Me.Label_Register)
        Me.Panel_Register.Location = New System.Drawing.Point(10, 168)
        Me.Panel_Register.Name = "Panel_Register"
        Me.Panel_Register.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Register.TabIndex = 109
        '
        'TextBox_Register
        '
        Me.TextBox_Register.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Register.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Register.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_Register.MaxLength = 255
        Me.TextBox_Register.Name = "TextBox_Register"
        Me.TextBox_Register.Size = New System.Drawing.Size(310, 20)
        Me.TextBox_Register.TabIndex = 1
        '
        'Label_Register
        '
        Me.Label_Register.BackColor = System.Drawing.Color.Transparent
        Me.Label_Register.ForeColor = System.Drawing.Color.Black
        Me.Label_Register.Location = New System.Drawing.Point(5, 2)
        Me.Label_Register.Name = "Label_Register"
        Me.Label_Register.Size = New System.Drawing.Size(185, 18)
        Me.Label_Register.TabIndex = 0
        Me.Label_Register.Text = "_Lizenz(en) zu registrieren für:"
        Me.Label_Register.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_EMail
        '
        Me.Panel_EMail.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_EMail.Controls.Add(Me.TextBox_EMail)
        Me.Panel_EMail.Controls.Add(Me.Label_EMail)
        Me.Panel_EMail.Location = New System.Drawing.Point(10, 145)
        Me.Panel_EMail.Name = "Panel_EMail"
        Me.Panel_EMail.Size = New System.Drawing.Size(500, 22)
        Me.Panel_EMail.TabIndex = 108
        '
        'TextBox_EMail
        '
        Me.TextBox_EMail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_EMail.ForeColor = System.Drawing.Color.Black
        Me.TextBox_EMail.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_EMail.MaxLength = 255
        Me.TextBox_EMail.Name = "TextBox_EMail"
        Me.TextBox_EMail.Size = New System.Drawing.Size(310, 20)
        Me.TextBox_EMail.TabIndex = 1
        '
        'Label_EMail
        '
        Me.Label_EMail.BackColor = System.Drawing.Color.Transparent
        Me.Label_EMail.ForeColor = System.Drawing.Color.Black
        Me.Label_EMail.Location = New System.Drawing.Point(5, 2)
        Me.Label_EMail.Name = "Label_EMail"
        Me.Label_EMail.Size = New System.Drawing.Size(185, 18)
        Me.Label_EMail.TabIndex = 0
        Me.Label_EMail.Text = "_E-Mail:"
        Me.Label_EMail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Country
        '
        Me.Panel_Country.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Country.Controls.Add(Me.TextBox_Country)
        Me.Panel_Country.Controls.Add(Me.Label_Country)
        Me.Panel_Country.Location = New System.Drawing.Point(10, 122)
        Me.Panel_Country.Name = "Panel_Country"
        Me.Panel_Country.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Country.TabIndex = 107
        '
        'TextBox_Country
        '
        Me.TextBox_Country.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Country.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Country.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_Country.MaxLength = 255
        Me.TextBox_Country.Name = "TextBox_Country"
        Me.TextBox_Country.Size = New System.Drawing.Size(310, 20)
        Me.TextBox_Country.TabIndex = 1
        '
        'Label_Country
        '
        Me.Label_Country.BackColor = System.Drawing.Color.Transparent
        Me.Label_Country.ForeColor = System.Drawing.Color.Black
        Me.Label_Country.Location = New System.Drawing.Point(5, 2)
        Me.Label_Country.Name = "Label_Country"
        Me.Label_Country.Size = New System.Drawing.Size(185, 18)
        Me.Label_Country.TabIndex = 0
        Me.Label_Country.Text = "_Land:"
        Me.Label_Country.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Address
        '
        Me.Panel_Address.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Address.Controls.Add(Me.TextBox_Place)
        Me.Panel_Address.Controls.Add(Me.TextBox_ZIP_Code)
        Me.Panel_Address.Controls.Add(Me.Label_Address)
        Me.Panel_Address.Location = New System.Drawing.Point(10, 99)
        Me.Panel_Address.Name = "Panel_Address"
        Me.Panel_Address.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Address.TabIndex = 106
        '
        'TextBox_Place
        '
        Me.TextBox_Place.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Place.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Place.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Place.MaxLength = 255
        Me.TextBox_Place.Name = "TextBox_Place"
        Me.TextBox_Place.Size = New System.Drawing.Size(242, 20)
        Me.TextBox_Place.TabIndex = 2
        '
        'TextBox_ZIP_Code
        '
        Me.TextBox_ZIP_Code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_ZIP_Code.ForeColor = System.Drawing.Color.Black
        Me.TextBox_ZIP_Code.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_ZIP_Code.MaxLength = 16
        Me.TextBox_ZIP_Code.Name = "TextBox_ZIP_Code"
        Me.TextBox_ZIP_Code.Size = New System.Drawing.Size(66, 20)
        Me.TextBox_ZIP_Code.TabIndex = 1
        '
        'Label_Address
        '
        Me.Label_Address.BackColor = System.Drawing.Color.Transparent
        Me.Label_Address.ForeColor = System.Drawing.Color.Black
        Me.Label_Address.Location = New System.Drawing.Point(5, 2)
        Me.Label_Address.Name = "Label_Address"
        Me.Label_Address.Size = New System.Drawing.Size(185, 18)
        Me.Label_Address.TabIndex = 0
        Me.Label_Address.Text = "_Postleitzahl, Ort:"
        Me.Label_Address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Street
        '
        Me.Panel_Street.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Street.Controls.Add(Me.TextBox_Street)
        Me.Panel_Street.Controls.Add(Me.Label_Street)
        Me.Panel_Street.Location = New System.Drawing.Point(10, 76)
        Me.Panel_Street.Name = "Panel_Street"
        Me.Panel_Street.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Street.TabIndex = 105
        '
        'TextBox_Street
        '
        Me.TextBox_Street.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Street.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Street.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_Street.MaxLength = 255
        Me.TextBox_Street.Name = "TextBox_Street"
        Me.TextBox_Street.Size = New System.Drawing.Size(310, 20)
        Me.TextBox_Street.TabIndex = 1
        '
        'Label_Street
        '
        Me.Label_Street.BackColor = System.Drawing.Color.Transparent
        Me.Label_Street.ForeColor = System.Drawing.Color.Black
        Me.Label_Street.Location = New System.Drawing.Point(5, 2)
        Me.Label_Street.Name = "Label_Street"
        Me.Label_Street.Size = New System.Drawing.Size(185, 18)
        Me.Label_Street.TabIndex = 0
        Me.Label_Street.Text = "_Straße / Nr.:"
        Me.Label_Street.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Name
        '
        Me.Panel_Name.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Name.Controls.Add(Me.TextBox_Surname)
        Me.Panel_Name.Controls.Add(Me.TextBox_FirstName)
        Me.Panel_Name.Controls.Add(Me.TextBox_Title)
        Me.Panel_Name.Controls.Add(Me.Label_Name)
        Me.Panel_Name.Location = New System.Drawing.Point(10, 53)
        Me.Panel_Name.Name = "Panel_Name"
        Me.Panel_Name.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Name.TabIndex = 104
        '
        'TextBox_Surname
        '
        Me.TextBox_Surname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Surname.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Surname.Location = New System.Drawing.Point(380, 1)
        Me.TextBox_Surname.MaxLength = 255
        Me.TextBox_Surname.Name = "TextBox_Surname"
        Me.TextBox_Surname.Size = New System.Drawing.Size(120, 20)
        Me.TextBox_Surname.TabIndex = 3
        '
        'TextBox_FirstName
        '
        Me.TextBox_FirstName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_FirstName.ForeColor = System.Drawing.Color.Black
        Me.TextBox_FirstName.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_FirstName.MaxLength = 255
        Me.TextBox_FirstName.Name = "TextBox_FirstName"
        Me.TextBox_FirstName.Size = New System.Drawing.Size(120, 20)
        Me.TextBox_FirstName.TabIndex = 2
        '
        'TextBox_Title
        '
        Me.TextBox_Title.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Title.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Title.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_Title.MaxLength = 50
        Me.TextBox_Title.Name = "TextBox_Title"
        Me.TextBox_Title.Size = New System.Drawing.Size(66, 20)
        Me.TextBox_Title.TabIndex = 1
        '
        'Label_Name
        '
        Me.Label_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Name.ForeColor = System.Drawing.Color.Black
        Me.Label_Name.Location = New System.Drawing.Point(5, 2)
        Me.Label_Name.Name = "Label_Name"
        Me.Label_Name.Size = New System.Drawing.Size(185, 18)
        Me.Label_Name.TabIndex = 0
        Me.Label_Name.Text = "_Anrede, Vorname, Nachname:"
        Me.Label_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Company
        '
        Me.Panel_Company.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Company.Controls.Add(Me.TextBox_Company)
        Me.Panel_Company.Controls.Add(Me.Label_Company)
        Me.Panel_Company.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Company.Name = "Panel_Company"
        Me.Panel_Company.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Company.TabIndex = 103
        '
        'TextBox_Company
        '
        Me.TextBox_Company.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Company.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Company.Location = New System.Drawing.Point(190, 1)
        Me.TextBox_Company.MaxLength = 255
        Me.TextBox_Company.Name = "TextBox_Company"
        Me.TextBox_Company.Size = New System.Drawing.Size(310, 20)
        Me.TextBox_Company.TabIndex = 1
        '
        'Label_Company
        '
        Me.Label_Company.BackColor = System.Drawing.Color.Transparent
        Me.Label_Company.ForeColor = System.Drawing.Color.Black
        Me.Label_Company.Location = New System.Drawing.Point(5, 2)
        Me.Label_Company.Name = "Label_Company"
        Me.Label_Company.Size = New System.Drawing.Size(185, 18)
        Me.Label_Company.TabIndex = 0
        Me.Label_Company.Text = "_Firma, Organisation (falls zutreffend):"
        Me.Label_Company.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CustomerData
        '
        Me.Label_CustomerData.AutoSize = True
        Me.Label_CustomerData.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CustomerData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_CustomerData.Location = New System.Drawing.Point(6, 6)
        Me.Label_CustomerData.Name = "Label_CustomerData"
        Me.Label_CustomerData.Size = New System.Drawing.Size(141, 19)
        Me.Label_CustomerData.TabIndex = 102
        Me.Label_CustomerData.Text = "_Ihre Kundendaten"
        '
        'Panel_Payment
        '
        Me.Panel_Payment.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Payment.Controls.Add(Me.Label_Pay1_2)
        Me.Panel_Payment.Controls.Add(Me.Label_Pay2_1)
        Me.Panel_Payment.Controls.Add(Me.RadioButton3)
        Me.Panel_Payment.Controls.Add(Me.RadioButton2)
        Me.Panel_Payment.Controls.Add(Me.Label_Pay1_1)
        Me.Panel_Payment.Controls.Add(Me.RadioButton1)
        Me.Panel_Payment.Controls.Add(Me.Label_Payment)
        Me.Panel_Payment.Location = New System.Drawing.Point(2, 351)
        Me.Panel_Payment.Name = "Panel_Payment"
        Me.Panel_Payment.Size = New System.Drawing.Size(730, 168)
        Me.Panel_Payment.TabIndex = 8
        '
        'Label_Pay1_2
        '
        Me.Label_Pay1_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pay1_2.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Pay1_2.Location = New System.Drawing.Point(45, 118)
        Me.Label_Pay1_2.Name = "Label_Pay1_2"
        Me.Label_Pay1_2.Size = New System.Drawing.Size(680, 18)
        Me.Label_Pay1_2.TabIndex = 116
        Me.Label_Pay1_2.Text = "_Nach Zahlungseingang erhalten Sie dann umgehend per E-Mail Ihre Freischalt-Daten" & _
            " zusammen mit der Rechnung zugesandt."
        Me.Label_Pay1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Pay2_1
        '
        Me.Label_Pay2_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pay2_1.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Pay2_1.Location = New System.Drawing.Point(30, 140)
        Me.Label_Pay2_1.Name = "Label_Pay2_1"
        Me.Label_Pay2_1.Size = New System.Drawing.Size(695, 18)
        Me.Label_Pay2_1.TabIndex = 115
        Me.Label_Pay2_1.Text = "_²... Sie erhalten per E-Mail Ihre Freischalt-Daten zusammen mit der Rechnung zuge" & _
            "sandt."
        Me.Label_Pay2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(15, 70)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(454, 17)
        Me.RadioButton3.TabIndex = 114
        Me.RadioButton3.Text = "_Die Lieferung erfolgt auf Rechnung (nur für registrierte Kunden bzw. nach Vereinb" & _
            "arung). ²"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(15, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(352, 17)
        Me.RadioButton2.TabIndex = 112
        Me.RadioButton2.Text = "_Die Lieferung erfolgt gegen Vorkasse durch Bezahlung per PayPal. ¹"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Label_Pay1_1
        '
        Me.Label_Pay1_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pay1_1.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Pay1_1.Location = New System.Drawing.Point(30, 100)
        Me.Label_Pay1_1.Name = "Label_Pay1_1"
        Me.Label_Pay1_1.Size = New System.Drawing.Size(695, 18)
        Me.Label_Pay1_1.TabIndex = 111
        Me.Label_Pay1_1.Text = "_¹... Sie erhalten per E-Mail zusammen mit der Auftragsbestätigung und den Zahlung" & _
            "sinformationen eine Vorab-Rechnung zugesandt."
        Me.Label_Pay1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(15, 30)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(338, 17)
        Me.RadioButton1.TabIndex = 110
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "_Die Lieferung erfolgt gegen Vorkasse durch Bank-Überweisung. ¹"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label_Payment
        '
        Me.Label_Payment.AutoSize = True
        Me.Label_Payment.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Payment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Payment.Location = New System.Drawing.Point(6, 6)
        Me.Label_Payment.Name = "Label_Payment"
        Me.Label_Payment.Size = New System.Drawing.Size(204, 19)
        Me.Label_Payment.TabIndex = 103
        Me.Label_Payment.Text = "_Gewünschte Zahlungsweise"
        '
        'Panel_Misc
        '
        Me.Panel_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Misc.Controls.Add(Me.TextBox_Remarks)
        Me.Panel_Misc.Controls.Add(Me.Panel_Remarks)
        Me.Panel_Misc.Controls.Add(Me.Panel_InfoMail)
        Me.Panel_Misc.Controls.Add(Me.Label_Misc)
        Me.Panel_Misc.Location = New System.Drawing.Point(2, 521)
        Me.Panel_Misc.Name = "Panel_Misc"
        Me.Panel_Misc.Size = New System.Drawing.Size(730, 120)
        Me.Panel_Misc.TabIndex = 9
        '
        'TextBox_Remarks
        '
        Me.TextBox_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Remarks.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Remarks.Location = New System.Drawing.Point(200, 60)
        Me.TextBox_Remarks.MaxLength = 500
        Me.TextBox_Remarks.Multiline = True
        Me.TextBox_Remarks.Name = "TextBox_Remarks"
        Me.TextBox_Remarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Remarks.Size = New System.Drawing.Size(520, 50)
        Me.TextBox_Remarks.TabIndex = 107
        '
        'Panel_Remarks
        '
        Me.Panel_Remarks.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_Remarks.Controls.Add(Me.Label_Remarks)
        Me.Panel_Remarks.Location = New System.Drawing.Point(10, 60)
        Me.Panel_Remarks.Name = "Panel_Remarks"
        Me.Panel_Remarks.Size = New System.Drawing.Size(500, 22)
        Me.Panel_Remarks.TabIndex = 106
        '
        'Label_Remarks
        '
        Me.Label_Remarks.BackColor = System.Drawing.Color.Transparent
        Me.Label_Remarks.ForeColor = System.Drawing.Color.Black
        Me.Label_Remarks.Location = New System.Drawing.Point(5, 2)
        Me.Label_Remarks.Name = "Label_Remarks"
        Me.Label_Remarks.Size = New System.Drawing.Size(185, 18)
        Me.Label_Remarks.TabIndex = 0
        Me.Label_Remarks.Text = "_Anmerkungen / Hinweise:"
        Me.Label_Remarks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_InfoMail
        '
        Me.Panel_InfoMail.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_InfoMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_InfoMail.Controls.Add(Me.CheckBox_InfoMail)
        Me.Panel_InfoMail.Location = New System.Drawing.Point(10, 30)
        Me.Panel_InfoMail.Name = "Panel_InfoMail"
        Me.Panel_InfoMail.Size = New System.Drawing.Size(500, 22)
        Me.Panel_InfoMail.TabIndex = 105
        '
        'CheckBox_InfoMail
        '
        Me.CheckBox_InfoMail.AutoSize = True
        Me.CheckBox_InfoMail.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_InfoMail.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_InfoMail.Name = "CheckBox_InfoMail"
        Me.CheckBox_InfoMail.Size = New System.Drawing.Size(466, 17)
        Me.CheckBox_InfoMail.TabIndex = 28
        Me.CheckBox_InfoMail.Text = "_Ich möchte über Neuerscheinungen bzw. Updates von lormelin per e-mail informiert" & _
            " werden."
        Me.CheckBox_InfoMail.UseVisualStyleBackColor = False
        '
        'Label_Misc
        '
        Me.Label_Misc.AutoSize = True
        Me.Label_Misc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Misc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Misc.Location = New System.Drawing.Point(6, 6)
        Me.Label_Misc.Name = "Label_Misc"
        Me.Label_Misc.Size = New System.Drawing.Size(80, 19)
        Me.Label_Misc.TabIndex = 104
        Me.Label_Misc.Text = "_Sonstiges"
        '
        'Button_Focus
        '
        Me.Button_Focus.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Focus.Location = New System.Drawing.Point(610, 699)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 36
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_bluebar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Button_OrderForm)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_PriceList)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_EMail)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 650)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(775, 43)
        Me.Panel_Buttonbar.TabIndex = 34
        '
        'Button_OrderForm
        '
        Me.Button_OrderForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_OrderForm.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_OrderForm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_OrderForm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_OrderForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_OrderForm.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OrderForm.ForeColor = System.Drawing.Color.Black
        Me.Button_OrderForm.Image = My.Resources.Resources.orderform_16
        Me.Button_OrderForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_OrderForm.Location = New System.Drawing.Point(198, 10)
        Me.Button_OrderForm.Name = "Button_OrderForm"
        Me.Button_OrderForm.Size = New System.Drawing.Size(180, 26)
        Me.Button_OrderForm.TabIndex = 47
        Me.Button_OrderForm.TabStop = False
        Me.Button_OrderForm.Text = "_Bestellformular öffnen"
        Me.Button_OrderForm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_OrderForm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_OrderForm.UseVisualStyleBackColor = False
        '
        'Button_PriceList
        '
        Me.Button_PriceList.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_PriceList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_PriceList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_PriceList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_PriceList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PriceList.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_PriceList.ForeColor = System.Drawing.Color.Black
        Me.Button_PriceList.Image = My.Resources.Resources.euro_16
        Me.Button_PriceList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_PriceList.Location = New System.Drawing.Point(12, 10)
        Me.Button_PriceList.Name = "Button_PriceList"
        Me.Button_PriceList.Size = New System.Drawing.Size(180, 26)
        Me.Button_PriceList.TabIndex = 46
        Me.Button_PriceList.TabStop = False
        Me.Button_PriceList.Text = "_Preisliste (online)"
        Me.Button_PriceList.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_PriceList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_PriceList.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Cancel.Image = My.Resources.Resources.cancel_16
        Me.Button_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Cancel.Location = New System.Drawing.Point(606, 10)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.Button_Cancel.TabIndex = 0
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "_Abbrechen"
        Me.Button_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Button_EMail
        '
        Me.Button_EMail.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_EMail.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_EMail.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_EMail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_EMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EMail.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EMail.ForeColor = System.Drawing.Color.Black
        Me.Button_EMail.Image = My.Resources.Resources.email_16
        Me.Button_EMail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_EMail.Location = New System.Drawing.Point(384, 10)
        Me.Button_EMail.Name = "Button_EMail"
        Me.Button_EMail.Size = New System.Drawing.Size(180, 26)
        Me.Button_EMail.TabIndex = 42
        Me.Button_EMail.TabStop = False
        Me.Button_EMail.Text = "_E-Mail erstellen"
        Me.Button_EMail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_EMail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_EMail.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_bluebar_8
        Me.Panel_Head.Controls.Add(Me.Label_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(760, 37)
        Me.Panel_Head.TabIndex = 5
        '
        'Label_Head
        '
        Me.Label_Head.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Head.Location = New System.Drawing.Point(48, 9)
        Me.Label_Head.Name = "Label_Head"
        Me.Label_Head.Size = New System.Drawing.Size(460, 23)
        Me.Label_Head.TabIndex = 1
        Me.Label_Head.Text = "_BESTELLASSISTENT"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.orderassistant_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_orderform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(734, 731)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Misc)
        Me.Controls.Add(Me.Panel_Payment)
        Me.Controls.Add(Me.Panel_CustomerData)
        Me.Controls.Add(Me.Panel_Order)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_orderform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_orderform"
        Me.Panel_Order.ResumeLayout(False)
        Me.Panel_Order.PerformLayout()
        Me.Panel_Price_Total.ResumeLayout(False)
        Me.Panel_Price_U.ResumeLayout(False)
        Me.Panel_Order_U.ResumeLayout(False)
        Me.Panel_Order_U.PerformLayout()
        Me.Panel_Price_L.ResumeLayout(False)
        Me.Panel_Order_L.ResumeLayout(False)
        Me.Panel_Order_L.PerformLayout()
        Me.Panel_CustomerData.ResumeLayout(False)
        Me.Panel_CustomerData.PerformLayout()
        Me.Panel_CusNo.ResumeLayout(False)
        Me.Panel_Register.ResumeLayout(False)
        Me.Panel_Register.PerformLayout()
        Me.Panel_EMail.ResumeLayout(False)
        Me.Panel_EMail.PerformLayout()
        Me.Panel_Country.ResumeLayout(False)
        Me.Panel_Country.PerformLayout()
        Me.Panel_Address.ResumeLayout(False)
        Me.Panel_Address.PerformLayout()
        Me.Panel_Street.ResumeLayout(False)
        Me.Panel_Street.PerformLayout()
        Me.Panel_Name.ResumeLayout(False)
        Me.Panel_Name.PerformLayout()
        Me.Panel_Company.ResumeLayout(False)
        Me.Panel_Company.PerformLayout()
        Me.Panel_Payment.ResumeLayout(False)
        Me.Panel_Payment.PerformLayout()
        Me.Panel_Misc.ResumeLayout(False)
        Me.Panel_Misc.PerformLayout()
        Me.Panel_Remarks.ResumeLayout(False)
        Me.Panel_InfoMail.ResumeLayout(False)
        Me.Panel_InfoMail.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents Label_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Order As System.Windows.Forms.Panel
    Friend WithEvents Label_Order As System.Windows.Forms.Label
    Friend WithEvents Panel_Order_L As System.Windows.Forms.Panel
    Friend WithEvents Label_Order_L2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L As System.Windows.Forms.TextBox
    Friend WithEvents Label_Order_L1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Price_L As System.Windows.Forms.Panel
    Friend WithEvents Label_Price_L As System.Windows.Forms.Label
    Friend WithEvents Label_R_Price_L As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Price_L As System.Windows.Forms.Label
    Friend WithEvents Panel_Order_U As System.Windows.Forms.Panel
    Friend WithEvents Label_Order_U2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_U As System.Windows.Forms.TextBox
    Friend WithEvents Label_Order_U1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Price_Total As System.Windows.Forms.Panel
    Friend WithEvents Label_R_Price_Total As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Price_Total As System.Windows.Forms.Label
    Friend WithEvents Label_Price_Total As System.Windows.Forms.Label
    Friend WithEvents Panel_Price_U As System.Windows.Forms.Panel
    Friend WithEvents Label_R_Price_U As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Price_U As System.Windows.Forms.Label
    Friend WithEvents Label_Price_U As System.Windows.Forms.Label
    Friend WithEvents Panel_CustomerData As System.Windows.Forms.Panel
    Friend WithEvents Label_CustomerData As System.Windows.Forms.Label
    Friend WithEvents Panel_Company As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Company As System.Windows.Forms.TextBox
    Friend WithEvents Label_Company As System.Windows.Forms.Label
    Friend WithEvents Panel_Name As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Surname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Title As System.Windows.Forms.TextBox
    Friend WithEvents Label_Name As System.Windows.Forms.Label
    Friend WithEvents Panel_Street As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Street As System.Windows.Forms.TextBox
    Friend WithEvents Label_Street As System.Windows.Forms.Label
    Friend WithEvents Panel_Address As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Place As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ZIP_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label_Address As System.Windows.Forms.Label
    Friend WithEvents Panel_EMail As System.Windows.Forms.Panel
    Friend WithEvents TextBox_EMail As System.Windows.Forms.TextBox
    Friend WithEvents Label_EMail As System.Windows.Forms.Label
    Friend WithEvents Panel_Country As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Country As System.Windows.Forms.TextBox
    Friend WithEvents Label_Country As System.Windows.Forms.Label
    Friend WithEvents Panel_Register As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Register As System.Windows.Forms.TextBox
    Friend WithEvents Label_Register As System.Windows.Forms.Label
    Friend WithEvents Panel_CusNo As System.Windows.Forms.Panel
    Friend WithEvents Label_R_CusNo As System.Windows.Forms.Label
    Friend WithEvents Label_CusNo As System.Windows.Forms.Label
    Friend WithEvents Panel_Payment As System.Windows.Forms.Panel
    Friend WithEvents Label_Payment As System.Windows.Forms.Label
    Friend WithEvents Label_Pay1_1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Pay1_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Pay2_1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Misc As System.Windows.Forms.Panel
    Friend WithEvents Label_Misc As System.Windows.Forms.Label
    Friend WithEvents Panel_InfoMail As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_InfoMail As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Remarks As System.Windows.Forms.Panel
    Friend WithEvents Label_Remarks As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Button_PriceList As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_EMail As System.Windows.Forms.Button
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Button_OrderForm As System.Windows.Forms.Button
End Class
