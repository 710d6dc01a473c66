<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdersPayInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrdersPayInvoice))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnProcessCreditCard = New System.Windows.Forms.Button
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.radOther = New System.Windows.Forms.RadioButton
        Me.txtMemo = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtRefNumber = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.radDiscover = New System.Windows.Forms.RadioButton
        Me.radVisa = New System.Windows.Forms.RadioButton
        Me.radMasterCard = New System.Windows.Forms.RadioButton
        Me.radAmex = New System.Windows.Forms.RadioButton
        Me.radCheck = New System.Windows.Forms.RadioButton
        Me.radCash = New System.Windows.Forms.RadioButton
        Me.txtChangeDue = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAmountTendered = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAmountDue = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDeposit = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCoreCharge = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkPrintInvoice = New System.Windows.Forms.CheckBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnProcessPayment = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnProcessCreditCard)
        Me.GroupBox1.Controls.Add(Me.txtComments)
        Me.GroupBox1.Controls.Add(Me.radOther)
        Me.GroupBox1.Controls.Add(Me.txtMemo)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtRefNumber)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.radDiscover)
        Me.GroupBox1.Controls.Add(Me.radVisa)
        Me.GroupBox1.Controls.Add(Me.radMasterCard)
        Me.GroupBox1.Controls.Add(Me.radAmex)
        Me.GroupBox1.Controls.Add(Me.radCheck)
        Me.GroupBox1.Controls.Add(Me.radCash)
        Me.GroupBox1.Controls.Add(Me.txtChangeDue)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAmountTendered)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtAmountDue)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDeposit)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtCoreCharge)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(187, 265)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnProcessCreditCard
        '
        Me.btnProcessCreditCard.Enabled = False
        Me.btnProcessCreditCard.Location = New System.Drawing.Point(15, 213)
        Me.btnProcessCreditCard.Name = "btnProcessCreditCard"
        Me.btnProcessCreditCard.Size = New System.Drawing.Size(152, 38)
        Me.btnProcessCreditCard.TabIndex = 7
        Me.btnProcessCreditCard.Text = "Process Credit Card"
        Me.btnProcessCreditCard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessCreditCard.UseVisualStyleBackColor = True
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(186, 240)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(202, 40)
        Me.txtComments.TabIndex = 21
        Me.txtComments.Visible = False
        '
        'radOther
        '
        Me.radOther.AutoSize = True
        Me.radOther.Location = New System.Drawing.Point(186, 217)
        Me.radOther.Name = "radOther"
        Me.radOther.Size = New System.Drawing.Size(51, 17)
        Me.radOther.TabIndex = 20
        Me.radOther.Text = "Other"
        Me.radOther.UseVisualStyleBackColor = True
        '
        'txtMemo
        '
        Me.txtMemo.Location = New System.Drawing.Point(269, 173)
        Me.txtMemo.MaxLength = 50
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(78, 20)
        Me.txtMemo.TabIndex = 19
        Me.txtMemo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMemo.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(229, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Memo"
        Me.Label7.Visible = False
        '
        'txtRefNumber
        '
        Me.txtRefNumber.Location = New System.Drawing.Point(269, 133)
        Me.txtRefNumber.Name = "txtRefNumber"
        Me.txtRefNumber.Size = New System.Drawing.Size(78, 20)
        Me.txtRefNumber.TabIndex = 17
        Me.txtRefNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRefNumber.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(229, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Ref #"
        Me.Label6.Visible = False
        '
        'radDiscover
        '
        Me.radDiscover.AutoSize = True
        Me.radDiscover.Location = New System.Drawing.Point(111, 167)
        Me.radDiscover.Name = "radDiscover"
        Me.radDiscover.Size = New System.Drawing.Size(67, 17)
        Me.radDiscover.TabIndex = 4
        Me.radDiscover.Text = "Discover"
        Me.radDiscover.UseVisualStyleBackColor = True
        '
        'radVisa
        '
        Me.radVisa.AutoSize = True
        Me.radVisa.Location = New System.Drawing.Point(111, 190)
        Me.radVisa.Name = "radVisa"
        Me.radVisa.Size = New System.Drawing.Size(45, 17)
        Me.radVisa.TabIndex = 6
        Me.radVisa.Text = "Visa"
        Me.radVisa.UseVisualStyleBackColor = True
        '
        'radMasterCard
        '
        Me.radMasterCard.AutoSize = True
        Me.radMasterCard.Location = New System.Drawing.Point(15, 190)
        Me.radMasterCard.Name = "radMasterCard"
        Me.radMasterCard.Size = New System.Drawing.Size(79, 17)
        Me.radMasterCard.TabIndex = 5
        Me.radMasterCard.Text = "MasterCard"
        Me.radMasterCard.UseVisualStyleBackColor = True
        '
        'radAmex
        '
        Me.radAmex.AutoSize = True
        Me.radAmex.Location = New System.Drawing.Point(15, 167)
        Me.radAmex.Name = "radAmex"
        Me.radAmex.Size = New System.Drawing.Size(51, 17)
        Me.radAmex.TabIndex = 3
        Me.radAmex.Text = "Amex"
        Me.radAmex.UseVisualStyleBackColor = True
        '
        'radCheck
        '
        Me.radCheck.AutoSize = True
        Me.radCheck.Location = New System.Drawing.Point(111, 144)
        Me.radCheck.Name = "radCheck"
        Me.radCheck.Size = New System.Drawing.Size(56, 17)
        Me.radCheck.TabIndex = 2
        Me.radCheck.Text = "Check"
        Me.radCheck.UseVisualStyleBackColor = True
        '
        'radCash
        '
        Me.radCash.AutoSize = True
        Me.radCash.Checked = True
        Me.radCash.Location = New System.Drawing.Point(15, 144)
        Me.radCash.Name = "radCash"
        Me.radCash.Size = New System.Drawing.Size(49, 17)
        Me.radCash.TabIndex = 1
        Me.radCash.TabStop = True
        Me.radCash.Text = "Cash"
        Me.radCash.UseVisualStyleBackColor = True
        '
        'txtChangeDue
        '
        Me.txtChangeDue.ForeColor = System.Drawing.Color.Red
        Me.txtChangeDue.Location = New System.Drawing.Point(89, 100)
        Me.txtChangeDue.Name = "txtChangeDue"
        Me.txtChangeDue.ReadOnly = True
        Me.txtChangeDue.Size = New System.Drawing.Size(78, 20)
        Me.txtChangeDue.TabIndex = 9
        Me.txtChangeDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Change Due"
        '
        'txtAmountTendered
        '
        Me.txtAmountTendered.Location = New System.Drawing.Point(89, 60)
        Me.txtAmountTendered.Name = "txtAmountTendered"
        Me.txtAmountTendered.Size = New System.Drawing.Size(78, 20)
        Me.txtAmountTendered.TabIndex = 0
        Me.txtAmountTendered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Amt Tendered"
        '
        'txtAmountDue
        '
        Me.txtAmountDue.Location = New System.Drawing.Point(89, 19)
        Me.txtAmountDue.Name = "txtAmountDue"
        Me.txtAmountDue.ReadOnly = True
        Me.txtAmountDue.Size = New System.Drawing.Size(78, 20)
        Me.txtAmountDue.TabIndex = 5
        Me.txtAmountDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Amt Due"
        '
        'txtDeposit
        '
        Me.txtDeposit.Location = New System.Drawing.Point(269, 64)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.ReadOnly = True
        Me.txtDeposit.Size = New System.Drawing.Size(78, 20)
        Me.txtDeposit.TabIndex = 3
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDeposit.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(192, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Deposit"
        Me.Label2.Visible = False
        '
        'txtCoreCharge
        '
        Me.txtCoreCharge.Location = New System.Drawing.Point(269, 26)
        Me.txtCoreCharge.Name = "txtCoreCharge"
        Me.txtCoreCharge.ReadOnly = True
        Me.txtCoreCharge.Size = New System.Drawing.Size(78, 20)
        Me.txtCoreCharge.TabIndex = 1
        Me.txtCoreCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCoreCharge.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Core"
        Me.Label1.Visible = False
        '
        'chkPrintInvoice
        '
        Me.chkPrintInvoice.AutoSize = True
        Me.chkPrintInvoice.Location = New System.Drawing.Point(12, 283)
        Me.chkPrintInvoice.Name = "chkPrintInvoice"
        Me.chkPrintInvoice.Size = New System.Drawing.Size(85, 17)
        Me.chkPrintInvoice.TabIndex = 8
        Me.chkPrintInvoice.Text = "Print Invoice"
        Me.chkPrintInvoice.UseVisualStyleBackColor = True
        Me.chkPrintInvoice.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(112, 306)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 38)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnProcessPayment
        '
        Me.btnProcessPayment.Image = My.Resources.Resources.ok
        Me.btnProcessPayment.Location = New System.Drawing.Point(12, 306)
        Me.btnProcessPayment.Name = "btnProcessPayment"
        Me.btnProcessPayment.Size = New System.Drawing.Size(94, 38)
        Me.btnProcessPayment.TabIndex = 9
        Me.btnProcessPayment.Text = "Process Payment"
        Me.btnProcessPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProcessPayment.UseVisualStyleBackColor = True
        '
        'frmOrdersPayInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(213, 354)
        Me.Controls.Add(Me.chkPrintInvoice)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnProcessPayment)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrdersPayInvoice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrdersPayInvoice"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtChangeDue As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAmountTendered As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAmountDue As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCoreCharge As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnProcessPayment As System.Windows.Forms.Button
    Friend WithEvents chkPrintInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents radCheck As System.Windows.Forms.RadioButton
    Friend WithEvents radCash As System.Windows.Forms.RadioButton
    Friend WithEvents radDiscover As System.Windows.Forms.RadioButton
    Friend WithEvents radVisa As System.Windows.Forms.RadioButton
    Friend WithEvents radMasterCard As System.Windows.Forms.RadioButton
    Friend WithEvents radAmex As System.Windows.Forms.RadioButton
    Friend WithEvents txtMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRefNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents radOther As System.Windows.Forms.RadioButton
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents btnProcessCreditCard As System.Windows.Forms.Button
End Class
