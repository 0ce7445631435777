<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewProductForm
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
        Me.lblPD = New System.Windows.Forms.Label()
        Me.lblPID = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.lblUP = New System.Windows.Forms.Label()
        Me.LblMaxLev = New System.Windows.Forms.Label()
        Me.lblReordLev = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.txtPID = New System.Windows.Forms.TextBox()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.txtCategory2 = New System.Windows.Forms.TextBox()
        Me.txtUP2 = New System.Windows.Forms.TextBox()
        Me.txtQuantity2 = New System.Windows.Forms.TextBox()
        Me.txtMaxLev2 = New System.Windows.Forms.TextBox()
        Me.txtReordLev2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPD
        '
        Me.lblPD.AutoSize = True
        Me.lblPD.Location = New System.Drawing.Point(9, 0)
        Me.lblPD.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPD.Name = "lblPD"
        Me.lblPD.Size = New System.Drawing.Size(79, 13)
        Me.lblPD.TabIndex = 0
        Me.lblPD.Text = "Product Details"
        '
        'lblPID
        '
        Me.lblPID.AutoSize = True
        Me.lblPID.Location = New System.Drawing.Point(9, 34)
        Me.lblPID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPID.Name = "lblPID"
        Me.lblPID.Size = New System.Drawing.Size(58, 13)
        Me.lblPID.TabIndex = 1
        Me.lblPID.Text = "Product ID"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(9, 61)
        Me.lblName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(35, 13)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Name"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(9, 89)
        Me.lblCategory.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(49, 13)
        Me.lblCategory.TabIndex = 3
        Me.lblCategory.Text = "Category"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.Location = New System.Drawing.Point(9, 121)
        Me.lblQuantity.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(46, 13)
        Me.lblQuantity.TabIndex = 4
        Me.lblQuantity.Text = "Quantity"
        '
        'lblUP
        '
        Me.lblUP.AutoSize = True
        Me.lblUP.Location = New System.Drawing.Point(9, 155)
        Me.lblUP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblUP.Name = "lblUP"
        Me.lblUP.Size = New System.Drawing.Size(53, 13)
        Me.lblUP.TabIndex = 5
        Me.lblUP.Text = "Unit Price"
        '
        'LblMaxLev
        '
        Me.LblMaxLev.AutoSize = True
        Me.LblMaxLev.Location = New System.Drawing.Point(9, 193)
        Me.LblMaxLev.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblMaxLev.Name = "LblMaxLev"
        Me.LblMaxLev.Size = New System.Drawing.Size(48, 13)
        Me.LblMaxLev.TabIndex = 6
        Me.LblMaxLev.Text = "Max Lev"
        '
        'lblReordLev
        '
        Me.lblReordLev.AutoSize = True
        Me.lblReordLev.Location = New System.Drawing.Point(9, 233)
        Me.lblReordLev.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblReordLev.Name = "lblReordLev"
        Me.lblReordLev.Size = New System.Drawing.Size(66, 13)
        Me.lblReordLev.TabIndex = 7
        Me.lblReordLev.Text = "Reorder Lev"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(31, 288)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(56, 19)
        Me.cmdSave.TabIndex = 8
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(31, 327)
        Me.cmdDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(56, 19)
        Me.cmdDelete.TabIndex = 9
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.Gray
        Me.cmdExit.Location = New System.Drawing.Point(117, 288)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(56, 19)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(117, 327)
        Me.cmdClear.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(56, 19)
        Me.cmdClear.TabIndex = 11
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'txtPID
        '
        Me.txtPID.Location = New System.Drawing.Point(117, 34)
        Me.txtPID.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPID.Name = "txtPID"
        Me.txtPID.Size = New System.Drawing.Size(76, 20)
        Me.txtPID.TabIndex = 12
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(117, 61)
        Me.txtName2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(76, 20)
        Me.txtName2.TabIndex = 13
        '
        'txtCategory2
        '
        Me.txtCategory2.Location = New System.Drawing.Point(117, 89)
        Me.txtCategory2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCategory2.Name = "txtCategory2"
        Me.txtCategory2.Size = New System.Drawing.Size(76, 20)
        Me.txtCategory2.TabIndex = 14
        '
        'txtUP2
        '
        Me.txtUP2.Location = New System.Drawing.Point(117, 153)
        Me.txtUP2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtUP2.Name = "txtUP2"
        Me.txtUP2.Size = New System.Drawing.Size(76, 20)
        Me.txtUP2.TabIndex = 15
        '
        'txtQuantity2
        '
        Me.txtQuantity2.Location = New System.Drawing.Point(117, 119)
        Me.txtQuantity2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtQuantity2.Name = "txtQuantity2"
        Me.txtQuantity2.Size = New System.Drawing.Size(76, 20)
        Me.txtQuantity2.TabIndex = 16
        '
        'txtMaxLev2
        '
        Me.txtMaxLev2.Location = New System.Drawing.Point(117, 189)
        Me.txtMaxLev2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMaxLev2.Name = "txtMaxLev2"
        Me.txtMaxLev2.Size = New System.Drawing.Size(76, 20)
        Me.txtMaxLev2.TabIndex = 17
        '
        'txtReordLev2
        '
        Me.txtReordLev2.Location = New System.Drawing.Point(117, 231)
        Me.txtReordLev2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtReordLev2.Name = "txtReordLev2"
        Me.txtReordLev2.Size = New System.Drawing.Size(76, 20)
        Me.txtReordLev2.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(203, 325)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NewProductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 371)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtReordLev2)
        Me.Controls.Add(Me.txtMaxLev2)
        Me.Controls.Add(Me.txtQuantity2)
        Me.Controls.Add(Me.txtUP2)
        Me.Controls.Add(Me.txtCategory2)
        Me.Controls.Add(Me.txtName2)
        Me.Controls.Add(Me.txtPID)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lblReordLev)
        Me.Controls.Add(Me.LblMaxLev)
        Me.Controls.Add(Me.lblUP)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblPID)
        Me.Controls.Add(Me.lblPD)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "NewProductForm"
        Me.Text = "New Product"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPD As System.Windows.Forms.Label
    Friend WithEvents lblPID As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    Friend WithEvents lblUP As System.Windows.Forms.Label
    Friend WithEvents LblMaxLev As System.Windows.Forms.Label
    Friend WithEvents lblReordLev As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents txtPID As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCategory2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtQuantity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxLev2 As System.Windows.Forms.TextBox
    Friend WithEvents txtReordLev2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
