<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdersMod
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.lblVehicle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMileage = New System.Windows.Forms.TextBox()
        Me.lblOrderNumber = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radLabor = New System.Windows.Forms.RadioButton()
        Me.radPart = New System.Windows.Forms.RadioButton()
        Me.radOther = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboItemName = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtItemCode = New System.Windows.Forms.TextBox()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.btnAddItem = New System.Windows.Forms.Button()
        Me.btnRemoveItem = New System.Windows.Forms.Button()
        Me.dgvItems = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.btnAddDeposit = New System.Windows.Forms.Button()
        Me.lblOrderStatus = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLabor = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtParts = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.lblTax1Name = New System.Windows.Forms.Label()
        Me.txtTax1 = New System.Windows.Forms.TextBox()
        Me.lblTax2Name = New System.Windows.Forms.Label()
        Me.txtTax2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDepositTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.btnPayInvoice = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCustomer)
        Me.GroupBox1.Controls.Add(Me.lblVehicle)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtMileage)
        Me.GroupBox1.Controls.Add(Me.lblOrderNumber)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(736, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCustomer.Location = New System.Drawing.Point(13, 22)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(60, 13)
        Me.lblCustomer.TabIndex = 50
        Me.lblCustomer.Text = "Customer"
        '
        'lblVehicle
        '
        Me.lblVehicle.AutoSize = True
        Me.lblVehicle.Location = New System.Drawing.Point(13, 45)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.Size = New System.Drawing.Size(42, 13)
        Me.lblVehicle.TabIndex = 51
        Me.lblVehicle.Text = "Vehicle"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(470, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Mileage"
        '
        'txtMileage
        '
        Me.txtMileage.Location = New System.Drawing.Point(530, 19)
        Me.txtMileage.MaxLength = 20
        Me.txtMileage.Name = "txtMileage"
        Me.txtMileage.Size = New System.Drawing.Size(90, 20)
        Me.txtMileage.TabIndex = 0
        Me.txtMileage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOrderNumber
        '
        Me.lblOrderNumber.AutoSize = True
        Me.lblOrderNumber.Location = New System.Drawing.Point(470, 45)
        Me.lblOrderNumber.Name = "lblOrderNumber"
        Me.lblOrderNumber.Size = New System.Drawing.Size(58, 13)
        Me.lblOrderNumber.TabIndex = 53
        Me.lblOrderNumber.Text = "New Order"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radLabor)
        Me.GroupBox2.Controls.Add(Me.radPart)
        Me.GroupBox2.Controls.Add(Me.radOther)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cboItemName)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtItemCode)
        Me.GroupBox2.Controls.Add(Me.lblQty)
        Me.GroupBox2.Controls.Add(Me.txtQty)
        Me.GroupBox2.Controls.Add(Me.lblPrice)
        Me.GroupBox2.Controls.Add(Me.txtPrice)
        Me.GroupBox2.Controls.Add(Me.btnAddItem)
        Me.GroupBox2.Controls.Add(Me.btnRemoveItem)
        Me.GroupBox2.Controls.Add(Me.dgvItems)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(736, 290)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lines"
        '
        'radLabor
        '
        Me.radLabor.AutoSize = True
        Me.radLabor.Checked = True
        Me.radLabor.Location = New System.Drawing.Point(16, 20)
        Me.radLabor.Name = "radLabor"
        Me.radLabor.Size = New System.Drawing.Size(52, 17)
        Me.radLabor.TabIndex = 0
        Me.radLabor.TabStop = True
        Me.radLabor.Text = "Labor"
        Me.radLabor.UseVisualStyleBackColor = True
        '
        'radPart
        '
        Me.radPart.AutoSize = True
        Me.radPart.Location = New System.Drawing.Point(90, 20)
        Me.radPart.Name = "radPart"
        Me.radPart.Size = New System.Drawing.Size(44, 17)
        Me.radPart.TabIndex = 1
        Me.radPart.Text = "Part"
        Me.radPart.UseVisualStyleBackColor = True
        '
        'radOther
        '
        Me.radOther.AutoSize = True
        Me.radOther.Location = New System.Drawing.Point(160, 20)
        Me.radOther.Name = "radOther"
        Me.radOther.Size = New System.Drawing.Size(51, 17)
        Me.radOther.TabIndex = 2
        Me.radOther.Text = "Other"
        Me.radOther.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Name"
        '
        'cboItemName
        '
        Me.cboItemName.FormattingEnabled = True
        Me.cboItemName.Location = New System.Drawing.Point(16, 62)
        Me.cboItemName.MaxLength = 100
        Me.cboItemName.Name = "cboItemName"
        Me.cboItemName.Size = New System.Drawing.Size(250, 21)
        Me.cboItemName.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(273, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Code"
        '
        'txtItemCode
        '
        Me.txtItemCode.Location = New System.Drawing.Point(276, 62)
        Me.txtItemCode.MaxLength = 50
        Me.txtItemCode.Name = "txtItemCode"
        Me.txtItemCode.Size = New System.Drawing.Size(90, 20)
        Me.txtItemCode.TabIndex = 4
        '
        'lblQty
        '
        Me.lblQty.AutoSize = True
        Me.lblQty.Location = New System.Drawing.Point(373, 46)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(35, 13)
        Me.lblQty.TabIndex = 62
        Me.lblQty.Text = "Hours"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(376, 62)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(70, 20)
        Me.txtQty.TabIndex = 5
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(453, 46)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(30, 13)
        Me.lblPrice.TabIndex = 63
        Me.lblPrice.Text = "Rate"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(456, 62)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(80, 20)
        Me.txtPrice.TabIndex = 6
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAddItem
        '
        Me.btnAddItem.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.ok
        Me.btnAddItem.Location = New System.Drawing.Point(546, 55)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.Size = New System.Drawing.Size(85, 32)
        Me.btnAddItem.TabIndex = 7
        Me.btnAddItem.Text = "Add"
        Me.btnAddItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddItem.UseVisualStyleBackColor = True
        '
        'btnRemoveItem
        '
        Me.btnRemoveItem.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources._1001_cancel
        Me.btnRemoveItem.Location = New System.Drawing.Point(636, 55)
        Me.btnRemoveItem.Name = "btnRemoveItem"
        Me.btnRemoveItem.Size = New System.Drawing.Size(85, 32)
        Me.btnRemoveItem.TabIndex = 8
        Me.btnRemoveItem.Text = "Remove"
        Me.btnRemoveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRemoveItem.UseVisualStyleBackColor = True
        '
        'dgvItems
        '
        Me.dgvItems.AllowUserToAddRows = False
        Me.dgvItems.AllowUserToDeleteRows = False
        Me.dgvItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvItems.BackgroundColor = System.Drawing.Color.White
        Me.dgvItems.Location = New System.Drawing.Point(16, 96)
        Me.dgvItems.MultiSelect = False
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.ReadOnly = True
        Me.dgvItems.RowHeadersVisible = False
        Me.dgvItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvItems.Size = New System.Drawing.Size(705, 180)
        Me.dgvItems.TabIndex = 9
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtDeposit)
        Me.GroupBox3.Controls.Add(Me.btnAddDeposit)
        Me.GroupBox3.Controls.Add(Me.lblOrderStatus)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtLabor)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtParts)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtOther)
        Me.GroupBox3.Controls.Add(Me.lblTax1Name)
        Me.GroupBox3.Controls.Add(Me.txtTax1)
        Me.GroupBox3.Controls.Add(Me.lblTax2Name)
        Me.GroupBox3.Controls.Add(Me.txtTax2)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtDepositTotal)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtTotal)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 384)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(736, 130)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Totals"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Deposit"
        '
        'txtDeposit
        '
        Me.txtDeposit.Location = New System.Drawing.Point(66, 26)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(80, 20)
        Me.txtDeposit.TabIndex = 0
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAddDeposit
        '
        Me.btnAddDeposit.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.ok
        Me.btnAddDeposit.Location = New System.Drawing.Point(156, 20)
        Me.btnAddDeposit.Name = "btnAddDeposit"
        Me.btnAddDeposit.Size = New System.Drawing.Size(110, 32)
        Me.btnAddDeposit.TabIndex = 1
        Me.btnAddDeposit.Text = "Add Deposit"
        Me.btnAddDeposit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddDeposit.UseVisualStyleBackColor = True
        '
        'lblOrderStatus
        '
        Me.lblOrderStatus.AutoSize = True
        Me.lblOrderStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblOrderStatus.ForeColor = System.Drawing.Color.Red
        Me.lblOrderStatus.Location = New System.Drawing.Point(13, 80)
        Me.lblOrderStatus.Name = "lblOrderStatus"
        Me.lblOrderStatus.Size = New System.Drawing.Size(95, 20)
        Me.lblOrderStatus.TabIndex = 71
        Me.lblOrderStatus.Text = "Open Order"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Labor"
        '
        'txtLabor
        '
        Me.txtLabor.Location = New System.Drawing.Point(370, 19)
        Me.txtLabor.Name = "txtLabor"
        Me.txtLabor.ReadOnly = True
        Me.txtLabor.Size = New System.Drawing.Size(90, 20)
        Me.txtLabor.TabIndex = 2
        Me.txtLabor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Parts"
        '
        'txtParts
        '
        Me.txtParts.Location = New System.Drawing.Point(370, 45)
        Me.txtParts.Name = "txtParts"
        Me.txtParts.ReadOnly = True
        Me.txtParts.Size = New System.Drawing.Size(90, 20)
        Me.txtParts.TabIndex = 3
        Me.txtParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Other"
        '
        'txtOther
        '
        Me.txtOther.Location = New System.Drawing.Point(370, 71)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.ReadOnly = True
        Me.txtOther.Size = New System.Drawing.Size(90, 20)
        Me.txtOther.TabIndex = 4
        Me.txtOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax1Name
        '
        Me.lblTax1Name.AutoSize = True
        Me.lblTax1Name.Location = New System.Drawing.Point(520, 22)
        Me.lblTax1Name.Name = "lblTax1Name"
        Me.lblTax1Name.Size = New System.Drawing.Size(34, 13)
        Me.lblTax1Name.TabIndex = 75
        Me.lblTax1Name.Text = "Tax 1"
        '
        'txtTax1
        '
        Me.txtTax1.Location = New System.Drawing.Point(620, 19)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.ReadOnly = True
        Me.txtTax1.Size = New System.Drawing.Size(90, 20)
        Me.txtTax1.TabIndex = 5
        Me.txtTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax2Name
        '
        Me.lblTax2Name.AutoSize = True
        Me.lblTax2Name.Location = New System.Drawing.Point(520, 48)
        Me.lblTax2Name.Name = "lblTax2Name"
        Me.lblTax2Name.Size = New System.Drawing.Size(34, 13)
        Me.lblTax2Name.TabIndex = 76
        Me.lblTax2Name.Text = "Tax 2"
        '
        'txtTax2
        '
        Me.txtTax2.Location = New System.Drawing.Point(620, 45)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.ReadOnly = True
        Me.txtTax2.Size = New System.Drawing.Size(90, 20)
        Me.txtTax2.TabIndex = 6
        Me.txtTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(520, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Less Deposit"
        '
        'txtDepositTotal
        '
        Me.txtDepositTotal.Location = New System.Drawing.Point(620, 71)
        Me.txtDepositTotal.Name = "txtDepositTotal"
        Me.txtDepositTotal.ReadOnly = True
        Me.txtDepositTotal.Size = New System.Drawing.Size(90, 20)
        Me.txtDepositTotal.TabIndex = 7
        Me.txtDepositTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(520, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Location = New System.Drawing.Point(620, 97)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(90, 20)
        Me.txtTotal.TabIndex = 8
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPayInvoice
        '
        Me.btnPayInvoice.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.process
        Me.btnPayInvoice.Location = New System.Drawing.Point(12, 522)
        Me.btnPayInvoice.Name = "btnPayInvoice"
        Me.btnPayInvoice.Size = New System.Drawing.Size(120, 41)
        Me.btnPayInvoice.TabIndex = 3
        Me.btnPayInvoice.Text = "Pay Invoice"
        Me.btnPayInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPayInvoice.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.ok
        Me.btnSave.Location = New System.Drawing.Point(138, 522)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 41)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(256, 522)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmOrdersMod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(760, 575)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnPayInvoice)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrdersMod"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents lblVehicle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMileage As System.Windows.Forms.TextBox
    Friend WithEvents lblOrderNumber As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radLabor As System.Windows.Forms.RadioButton
    Friend WithEvents radPart As System.Windows.Forms.RadioButton
    Friend WithEvents radOther As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboItemName As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtItemCode As System.Windows.Forms.TextBox
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents btnAddItem As System.Windows.Forms.Button
    Friend WithEvents btnRemoveItem As System.Windows.Forms.Button
    Friend WithEvents dgvItems As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents btnAddDeposit As System.Windows.Forms.Button
    Friend WithEvents lblOrderStatus As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLabor As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtParts As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1Name As System.Windows.Forms.Label
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2Name As System.Windows.Forms.Label
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDepositTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnPayInvoice As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
