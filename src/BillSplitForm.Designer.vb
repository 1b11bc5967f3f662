<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BillSplitForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BillSplitForm))
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.lblEachPay = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.btnAddName = New System.Windows.Forms.Button()
        Me.btnDeleteName = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.picbxLogo = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDoubleCheck = New System.Windows.Forms.TextBox()
        Me.cboPersonName = New System.Windows.Forms.ComboBox()
        CType(Me.picbxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Location = New System.Drawing.Point(228, 27)
        Me.BalanceLabel.Name = "BalanceLabel"
        Me.BalanceLabel.Size = New System.Drawing.Size(94, 13)
        Me.BalanceLabel.TabIndex = 9
        Me.BalanceLabel.Text = "Each Person Pays"
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(12, 27)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(117, 13)
        Me.AmountLabel.TabIndex = 0
        Me.AmountLabel.Text = "Enter Total Bill Amount:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(12, 43)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 0
        '
        'lblEachPay
        '
        Me.lblEachPay.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblEachPay.Location = New System.Drawing.Point(228, 43)
        Me.lblEachPay.Name = "lblEachPay"
        Me.lblEachPay.ReadOnly = True
        Me.lblEachPay.Size = New System.Drawing.Size(100, 20)
        Me.lblEachPay.TabIndex = 10
        Me.lblEachPay.TabStop = False
        Me.lblEachPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter Each Person's Name"
        '
        'btnCalc
        '
        Me.btnCalc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCalc.Location = New System.Drawing.Point(231, 94)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "&Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnAddName
        '
        Me.btnAddName.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddName.Location = New System.Drawing.Point(12, 202)
        Me.btnAddName.Name = "btnAddName"
        Me.btnAddName.Size = New System.Drawing.Size(145, 23)
        Me.btnAddName.TabIndex = 5
        Me.btnAddName.Text = "&Add Name"
        Me.btnAddName.UseVisualStyleBackColor = True
        '
        'btnDeleteName
        '
        Me.btnDeleteName.Location = New System.Drawing.Point(12, 231)
        Me.btnDeleteName.Name = "btnDeleteName"
        Me.btnDeleteName.Size = New System.Drawing.Size(145, 23)
        Me.btnDeleteName.TabIndex = 6
        Me.btnDeleteName.Text = "&Delete Name"
        Me.btnDeleteName.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(312, 94)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Cl&ear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(393, 94)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'picbxLogo
        '
        Me.picbxLogo.Image = CType(resources.GetObject("picbxLogo.Image"), System.Drawing.Image)
        Me.picbxLogo.Location = New System.Drawing.Point(212, 126)
        Me.picbxLogo.Name = "picbxLogo"
        Me.picbxLogo.Size = New System.Drawing.Size(275, 179)
        Me.picbxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picbxLogo.TabIndex = 0
        Me.picbxLogo.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(346, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Double Check"
        '
        'lblDoubleCheck
        '
        Me.lblDoubleCheck.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblDoubleCheck.Location = New System.Drawing.Point(349, 43)
        Me.lblDoubleCheck.Name = "lblDoubleCheck"
        Me.lblDoubleCheck.ReadOnly = True
        Me.lblDoubleCheck.Size = New System.Drawing.Size(100, 20)
        Me.lblDoubleCheck.TabIndex = 10
        Me.lblDoubleCheck.TabStop = False
        Me.lblDoubleCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboPersonName
        '
        Me.cboPersonName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboPersonName.FormattingEnabled = True
        Me.cboPersonName.Location = New System.Drawing.Point(12, 98)
        Me.cboPersonName.Name = "cboPersonName"
        Me.cboPersonName.Size = New System.Drawing.Size(145, 85)
        Me.cboPersonName.TabIndex = 1
        '
        'BillSplitForm
        '
        Me.AcceptButton = Me.btnCalc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClear
        Me.ClientSize = New System.Drawing.Size(511, 314)
        Me.Controls.Add(Me.cboPersonName)
        Me.Controls.Add(Me.picbxLogo)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnDeleteName)
        Me.Controls.Add(Me.btnAddName)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDoubleCheck)
        Me.Controls.Add(Me.lblEachPay)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.txtAmount)
        Me.Name = "BillSplitForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ElviLia Bill Splitter"
        CType(Me.picbxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BalanceLabel As Label
    Friend WithEvents AmountLabel As Label
    Friend WithEvents txtAmount As TextBox
    Friend WithEvents lblEachPay As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnCalc As Button
    Friend WithEvents btnAddName As Button
    Friend WithEvents btnDeleteName As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents picbxLogo As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lblDoubleCheck As TextBox
    Friend WithEvents cboPersonName As ComboBox
End Class
