<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class zendador
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.show_fd = New System.Windows.Forms.Button()
        Me.hide_fd = New System.Windows.Forms.Button()
        Me.header = New System.Windows.Forms.Button()
        Me.Footer = New System.Windows.Forms.Button()
        Me.receipt = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.position = New System.Windows.Forms.GroupBox()
        Me.fp_16 = New System.Windows.Forms.RadioButton()
        Me.fp_15 = New System.Windows.Forms.RadioButton()
        Me.fp_14 = New System.Windows.Forms.RadioButton()
        Me.fp_13 = New System.Windows.Forms.RadioButton()
        Me.fp_12 = New System.Windows.Forms.RadioButton()
        Me.fp_11 = New System.Windows.Forms.RadioButton()
        Me.fp_7 = New System.Windows.Forms.RadioButton()
        Me.fp_10 = New System.Windows.Forms.RadioButton()
        Me.fp_9 = New System.Windows.Forms.RadioButton()
        Me.fp_8 = New System.Windows.Forms.RadioButton()
        Me.fp_6 = New System.Windows.Forms.RadioButton()
        Me.fp_5 = New System.Windows.Forms.RadioButton()
        Me.fp_4 = New System.Windows.Forms.RadioButton()
        Me.fp_2 = New System.Windows.Forms.RadioButton()
        Me.fp_3 = New System.Windows.Forms.RadioButton()
        Me.FP_1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fd_label = New System.Windows.Forms.Label()
        Me.fp_label = New System.Windows.Forms.Label()
        Me.receipt_Label = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.position.SuspendLayout()
        Me.SuspendLayout()
        '
        'show_fd
        '
        Me.show_fd.Location = New System.Drawing.Point(2, 41)
        Me.show_fd.Name = "show_fd"
        Me.show_fd.Size = New System.Drawing.Size(75, 23)
        Me.show_fd.TabIndex = 0
        Me.show_fd.Text = "Visable"
        Me.show_fd.UseVisualStyleBackColor = True
        '
        'hide_fd
        '
        Me.hide_fd.Location = New System.Drawing.Point(83, 41)
        Me.hide_fd.Name = "hide_fd"
        Me.hide_fd.Size = New System.Drawing.Size(75, 23)
        Me.hide_fd.TabIndex = 1
        Me.hide_fd.Text = "Hide"
        Me.hide_fd.UseVisualStyleBackColor = True
        '
        'header
        '
        Me.header.Location = New System.Drawing.Point(12, 110)
        Me.header.Name = "header"
        Me.header.Size = New System.Drawing.Size(75, 23)
        Me.header.TabIndex = 2
        Me.header.Text = "Header"
        Me.header.UseVisualStyleBackColor = True
        '
        'Footer
        '
        Me.Footer.Location = New System.Drawing.Point(12, 139)
        Me.Footer.Name = "Footer"
        Me.Footer.Size = New System.Drawing.Size(75, 23)
        Me.Footer.TabIndex = 3
        Me.Footer.Text = "footer"
        Me.Footer.UseVisualStyleBackColor = True
        '
        'receipt
        '
        Me.receipt.Location = New System.Drawing.Point(12, 168)
        Me.receipt.Name = "receipt"
        Me.receipt.Size = New System.Drawing.Size(75, 23)
        Me.receipt.TabIndex = 4
        Me.receipt.Text = "Receipt"
        Me.receipt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Fuel Direct"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Print Job"
        '
        'position
        '
        Me.position.Controls.Add(Me.fp_16)
        Me.position.Controls.Add(Me.fp_15)
        Me.position.Controls.Add(Me.fp_14)
        Me.position.Controls.Add(Me.fp_13)
        Me.position.Controls.Add(Me.fp_12)
        Me.position.Controls.Add(Me.fp_11)
        Me.position.Controls.Add(Me.fp_7)
        Me.position.Controls.Add(Me.fp_10)
        Me.position.Controls.Add(Me.fp_9)
        Me.position.Controls.Add(Me.fp_8)
        Me.position.Controls.Add(Me.fp_6)
        Me.position.Controls.Add(Me.fp_5)
        Me.position.Controls.Add(Me.fp_4)
        Me.position.Controls.Add(Me.fp_2)
        Me.position.Controls.Add(Me.fp_3)
        Me.position.Controls.Add(Me.FP_1)
        Me.position.Location = New System.Drawing.Point(207, 12)
        Me.position.Name = "position"
        Me.position.Size = New System.Drawing.Size(65, 392)
        Me.position.TabIndex = 7
        Me.position.TabStop = False
        Me.position.Text = "Position"
        '
        'fp_16
        '
        Me.fp_16.AutoSize = True
        Me.fp_16.Location = New System.Drawing.Point(9, 363)
        Me.fp_16.Name = "fp_16"
        Me.fp_16.Size = New System.Drawing.Size(37, 17)
        Me.fp_16.TabIndex = 15
        Me.fp_16.Text = "16"
        Me.fp_16.UseVisualStyleBackColor = True
        '
        'fp_15
        '
        Me.fp_15.AutoSize = True
        Me.fp_15.Location = New System.Drawing.Point(9, 340)
        Me.fp_15.Name = "fp_15"
        Me.fp_15.Size = New System.Drawing.Size(37, 17)
        Me.fp_15.TabIndex = 14
        Me.fp_15.Text = "15"
        Me.fp_15.UseVisualStyleBackColor = True
        '
        'fp_14
        '
        Me.fp_14.AutoSize = True
        Me.fp_14.Location = New System.Drawing.Point(9, 317)
        Me.fp_14.Name = "fp_14"
        Me.fp_14.Size = New System.Drawing.Size(37, 17)
        Me.fp_14.TabIndex = 13
        Me.fp_14.Text = "14"
        Me.fp_14.UseVisualStyleBackColor = True
        '
        'fp_13
        '
        Me.fp_13.AutoSize = True
        Me.fp_13.Location = New System.Drawing.Point(9, 294)
        Me.fp_13.Name = "fp_13"
        Me.fp_13.Size = New System.Drawing.Size(37, 17)
        Me.fp_13.TabIndex = 12
        Me.fp_13.Text = "13"
        Me.fp_13.UseVisualStyleBackColor = True
        '
        'fp_12
        '
        Me.fp_12.AutoSize = True
        Me.fp_12.Location = New System.Drawing.Point(9, 271)
        Me.fp_12.Name = "fp_12"
        Me.fp_12.Size = New System.Drawing.Size(37, 17)
        Me.fp_12.TabIndex = 11
        Me.fp_12.Text = "12"
        Me.fp_12.UseVisualStyleBackColor = True
        '
        'fp_11
        '
        Me.fp_11.AutoSize = True
        Me.fp_11.Location = New System.Drawing.Point(9, 248)
        Me.fp_11.Name = "fp_11"
        Me.fp_11.Size = New System.Drawing.Size(37, 17)
        Me.fp_11.TabIndex = 10
        Me.fp_11.Text = "11"
        Me.fp_11.UseVisualStyleBackColor = True
        '
        'fp_7
        '
        Me.fp_7.AutoSize = True
        Me.fp_7.Location = New System.Drawing.Point(9, 156)
        Me.fp_7.Name = "fp_7"
        Me.fp_7.Size = New System.Drawing.Size(31, 17)
        Me.fp_7.TabIndex = 9
        Me.fp_7.Text = "7"
        Me.fp_7.UseVisualStyleBackColor = True
        '
        'fp_10
        '
        Me.fp_10.AutoSize = True
        Me.fp_10.Location = New System.Drawing.Point(9, 225)
        Me.fp_10.Name = "fp_10"
        Me.fp_10.Size = New System.Drawing.Size(37, 17)
        Me.fp_10.TabIndex = 8
        Me.fp_10.Text = "10"
        Me.fp_10.UseVisualStyleBackColor = True
        '
        'fp_9
        '
        Me.fp_9.AutoSize = True
        Me.fp_9.Location = New System.Drawing.Point(9, 202)
        Me.fp_9.Name = "fp_9"
        Me.fp_9.Size = New System.Drawing.Size(31, 17)
        Me.fp_9.TabIndex = 7
        Me.fp_9.Text = "9"
        Me.fp_9.UseVisualStyleBackColor = True
        '
        'fp_8
        '
        Me.fp_8.AutoSize = True
        Me.fp_8.Location = New System.Drawing.Point(9, 179)
        Me.fp_8.Name = "fp_8"
        Me.fp_8.Size = New System.Drawing.Size(31, 17)
        Me.fp_8.TabIndex = 6
        Me.fp_8.Text = "8"
        Me.fp_8.UseVisualStyleBackColor = True
        '
        'fp_6
        '
        Me.fp_6.AutoSize = True
        Me.fp_6.Location = New System.Drawing.Point(9, 135)
        Me.fp_6.Name = "fp_6"
        Me.fp_6.Size = New System.Drawing.Size(31, 17)
        Me.fp_6.TabIndex = 5
        Me.fp_6.Text = "6"
        Me.fp_6.UseVisualStyleBackColor = True
        '
        'fp_5
        '
        Me.fp_5.AutoSize = True
        Me.fp_5.Location = New System.Drawing.Point(9, 112)
        Me.fp_5.Name = "fp_5"
        Me.fp_5.Size = New System.Drawing.Size(31, 17)
        Me.fp_5.TabIndex = 4
        Me.fp_5.Text = "5"
        Me.fp_5.UseVisualStyleBackColor = True
        '
        'fp_4
        '
        Me.fp_4.AutoSize = True
        Me.fp_4.Location = New System.Drawing.Point(9, 89)
        Me.fp_4.Name = "fp_4"
        Me.fp_4.Size = New System.Drawing.Size(31, 17)
        Me.fp_4.TabIndex = 3
        Me.fp_4.Text = "4"
        Me.fp_4.UseVisualStyleBackColor = True
        '
        'fp_2
        '
        Me.fp_2.AutoSize = True
        Me.fp_2.Location = New System.Drawing.Point(9, 46)
        Me.fp_2.Name = "fp_2"
        Me.fp_2.Size = New System.Drawing.Size(31, 17)
        Me.fp_2.TabIndex = 2
        Me.fp_2.Text = "2"
        Me.fp_2.UseVisualStyleBackColor = True
        '
        'fp_3
        '
        Me.fp_3.AutoSize = True
        Me.fp_3.Location = New System.Drawing.Point(9, 66)
        Me.fp_3.Name = "fp_3"
        Me.fp_3.Size = New System.Drawing.Size(31, 17)
        Me.fp_3.TabIndex = 1
        Me.fp_3.Text = "3"
        Me.fp_3.UseVisualStyleBackColor = True
        '
        'FP_1
        '
        Me.FP_1.AutoSize = True
        Me.FP_1.Checked = True
        Me.FP_1.Location = New System.Drawing.Point(9, 23)
        Me.FP_1.Name = "FP_1"
        Me.FP_1.Size = New System.Drawing.Size(31, 17)
        Me.FP_1.TabIndex = 0
        Me.FP_1.TabStop = True
        Me.FP_1.Text = "1"
        Me.FP_1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "FP Num "
        '
        'fd_label
        '
        Me.fd_label.AutoSize = True
        Me.fd_label.Location = New System.Drawing.Point(64, 12)
        Me.fd_label.Name = "fd_label"
        Me.fd_label.Size = New System.Drawing.Size(0, 13)
        Me.fd_label.TabIndex = 9
        '
        'fp_label
        '
        Me.fp_label.AutoSize = True
        Me.fp_label.Location = New System.Drawing.Point(63, 6)
        Me.fp_label.Name = "fp_label"
        Me.fp_label.Size = New System.Drawing.Size(19, 13)
        Me.fp_label.TabIndex = 10
        Me.fp_label.Text = "01"
        '
        'receipt_Label
        '
        Me.receipt_Label.AutoSize = True
        Me.receipt_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.receipt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.receipt_Label.Location = New System.Drawing.Point(298, 25)
        Me.receipt_Label.MaximumSize = New System.Drawing.Size(150, 600)
        Me.receipt_Label.MinimumSize = New System.Drawing.Size(150, 425)
        Me.receipt_Label.Name = "receipt_Label"
        Me.receipt_Label.Size = New System.Drawing.Size(150, 425)
        Me.receipt_Label.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(346, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "RECEIPT"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'zendador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 461)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.receipt_Label)
        Me.Controls.Add(Me.fp_label)
        Me.Controls.Add(Me.fd_label)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.position)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.receipt)
        Me.Controls.Add(Me.Footer)
        Me.Controls.Add(Me.header)
        Me.Controls.Add(Me.hide_fd)
        Me.Controls.Add(Me.show_fd)
        Me.Name = "zendador"
        Me.Text = "Daldador Print"
        Me.position.ResumeLayout(False)
        Me.position.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents show_fd As Button
    Friend WithEvents hide_fd As Button
    Friend WithEvents header As Button
    Friend WithEvents Footer As Button
    Friend WithEvents receipt As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents position As GroupBox
    Friend WithEvents fp_7 As RadioButton
    Friend WithEvents fp_10 As RadioButton
    Friend WithEvents fp_9 As RadioButton
    Friend WithEvents fp_8 As RadioButton
    Friend WithEvents fp_6 As RadioButton
    Friend WithEvents fp_5 As RadioButton
    Friend WithEvents fp_4 As RadioButton
    Friend WithEvents fp_2 As RadioButton
    Friend WithEvents fp_3 As RadioButton
    Friend WithEvents FP_1 As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents fd_label As Label
    Friend WithEvents fp_label As Label
    Friend WithEvents receipt_Label As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents fp_16 As RadioButton
    Friend WithEvents fp_15 As RadioButton
    Friend WithEvents fp_14 As RadioButton
    Friend WithEvents fp_13 As RadioButton
    Friend WithEvents fp_12 As RadioButton
    Friend WithEvents fp_11 As RadioButton
    Friend WithEvents Timer1 As Timer
End Class
