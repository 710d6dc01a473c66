<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolsSoftwareActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolsSoftwareActivation))
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnManualActivation = New System.Windows.Forms.Button
        Me.txtActivationCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnWhatIsMyCustomerCode = New System.Windows.Forms.Button
        Me.txtCustomerCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInstructions
        '
        Me.lblInstructions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInstructions.Location = New System.Drawing.Point(12, 9)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(342, 42)
        Me.lblInstructions.TabIndex = 94
        Me.lblInstructions.Text = "Work Phone"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnManualActivation)
        Me.GroupBox1.Controls.Add(Me.txtActivationCode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 119)
        Me.GroupBox1.TabIndex = 92
        Me.GroupBox1.TabStop = False
        '
        'btnManualActivation
        '
        Me.btnManualActivation.Image = My.Resources.Resources.process
        Me.btnManualActivation.Location = New System.Drawing.Point(6, 68)
        Me.btnManualActivation.Name = "btnManualActivation"
        Me.btnManualActivation.Size = New System.Drawing.Size(330, 41)
        Me.btnManualActivation.TabIndex = 1
        Me.btnManualActivation.Text = "Activate"
        Me.btnManualActivation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnManualActivation.UseVisualStyleBackColor = True
        '
        'txtActivationCode
        '
        Me.txtActivationCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActivationCode.Location = New System.Drawing.Point(6, 30)
        Me.txtActivationCode.Name = "txtActivationCode"
        Me.txtActivationCode.Size = New System.Drawing.Size(330, 26)
        Me.txtActivationCode.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Activation Code"
        '
        'btnWhatIsMyCustomerCode
        '
        Me.btnWhatIsMyCustomerCode.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnWhatIsMyCustomerCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWhatIsMyCustomerCode.Location = New System.Drawing.Point(-35, 236)
        Me.btnWhatIsMyCustomerCode.Name = "btnWhatIsMyCustomerCode"
        Me.btnWhatIsMyCustomerCode.Size = New System.Drawing.Size(330, 41)
        Me.btnWhatIsMyCustomerCode.TabIndex = 99
        Me.btnWhatIsMyCustomerCode.Text = "What is my Customer Code?"
        Me.btnWhatIsMyCustomerCode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnWhatIsMyCustomerCode.UseVisualStyleBackColor = True
        Me.btnWhatIsMyCustomerCode.Visible = False
        '
        'txtCustomerCode
        '
        Me.txtCustomerCode.Location = New System.Drawing.Point(12, 200)
        Me.txtCustomerCode.Name = "txtCustomerCode"
        Me.txtCustomerCode.Size = New System.Drawing.Size(330, 20)
        Me.txtCustomerCode.TabIndex = 95
        Me.txtCustomerCode.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Customer Code"
        Me.Label1.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(242, 179)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmToolsSoftwareActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 226)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnWhatIsMyCustomerCode)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtCustomerCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolsSoftwareActivation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Activation"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtActivationCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerCode As System.Windows.Forms.TextBox
    Friend WithEvents btnManualActivation As System.Windows.Forms.Button
    Friend WithEvents btnWhatIsMyCustomerCode As System.Windows.Forms.Button
End Class
