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
        Me.clbBeverageChoice = New System.Windows.Forms.CheckedListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboDropDownList = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboSimple = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboDropDown = New System.Windows.Forms.ComboBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lstFromCheckedListBox = New System.Windows.Forms.ListBox
        Me.lstFromSimpleComboBox = New System.Windows.Forms.ListBox
        Me.lstFromDropDownComboBox = New System.Windows.Forms.ListBox
        Me.lstFromDropDownListComboBox = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'clbBeverageChoice
        '
        Me.clbBeverageChoice.FormattingEnabled = True
        Me.clbBeverageChoice.Items.AddRange(New Object() {"Water", "Milk", "Coffee", "Iced Tea", "Coke", "Pepsi", "Mt Dew", "Diet Pepsi", "Diet Coke"})
        Me.clbBeverageChoice.Location = New System.Drawing.Point(27, 59)
        Me.clbBeverageChoice.Name = "clbBeverageChoice"
        Me.clbBeverageChoice.Size = New System.Drawing.Size(101, 139)
        Me.clbBeverageChoice.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(24, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Beverages" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(CheckedListBox)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cboDropDownList)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cboSimple)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboDropDown)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(151, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(564, 191)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Combo Box Types"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(386, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Drop-Down List"
        '
        'cboDropDownList
        '
        Me.cboDropDownList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDropDownList.FormattingEnabled = True
        Me.cboDropDownList.Items.AddRange(New Object() {"Water", "Milk", "Coffee", "Iced Tea", "Coke", "Pepsi", "Mt Dew", "Diet Pepsi", "Diet Coke"})
        Me.cboDropDownList.Location = New System.Drawing.Point(386, 38)
        Me.cboDropDownList.Name = "cboDropDownList"
        Me.cboDropDownList.Size = New System.Drawing.Size(103, 21)
        Me.cboDropDownList.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Simple"
        '
        'cboSimple
        '
        Me.cboSimple.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboSimple.FormattingEnabled = True
        Me.cboSimple.Items.AddRange(New Object() {"Water", "Milk", "Coffee", "Iced Tea", "Coke", "Pepsi", "Mt Dew", "Diet Pepsi", "Diet Coke"})
        Me.cboSimple.Location = New System.Drawing.Point(35, 38)
        Me.cboSimple.Name = "cboSimple"
        Me.cboSimple.Size = New System.Drawing.Size(104, 150)
        Me.cboSimple.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(209, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Drop-Down"
        '
        'cboDropDown
        '
        Me.cboDropDown.FormattingEnabled = True
        Me.cboDropDown.Items.AddRange(New Object() {"Water", "Milk", "Coffee", "Iced Tea", "Coke", "Pepsi", "Mt Dew", "Diet Pepsi", "Diet Coke"})
        Me.cboDropDown.Location = New System.Drawing.Point(209, 38)
        Me.cboDropDown.Name = "cboDropDown"
        Me.cboDropDown.Size = New System.Drawing.Size(103, 21)
        Me.cboDropDown.TabIndex = 0
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(215, 342)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 38)
        Me.btnDone.TabIndex = 3
        Me.btnDone.Text = "Done Selecting"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(454, 342)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 38)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Exit"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lstFromCheckedListBox
        '
        Me.lstFromCheckedListBox.FormattingEnabled = True
        Me.lstFromCheckedListBox.Location = New System.Drawing.Point(15, 18)
        Me.lstFromCheckedListBox.Name = "lstFromCheckedListBox"
        Me.lstFromCheckedListBox.Size = New System.Drawing.Size(103, 95)
        Me.lstFromCheckedListBox.TabIndex = 4
        '
        'lstFromSimpleComboBox
        '
        Me.lstFromSimpleComboBox.FormattingEnabled = True
        Me.lstFromSimpleComboBox.Location = New System.Drawing.Point(174, 19)
        Me.lstFromSimpleComboBox.Name = "lstFromSimpleComboBox"
        Me.lstFromSimpleComboBox.Size = New System.Drawing.Size(104, 95)
        Me.lstFromSimpleComboBox.TabIndex = 4
        '
        'lstFromDropDownComboBox
        '
        Me.lstFromDropDownComboBox.FormattingEnabled = True
        Me.lstFromDropDownComboBox.Location = New System.Drawing.Point(348, 18)
        Me.lstFromDropDownComboBox.Name = "lstFromDropDownComboBox"
        Me.lstFromDropDownComboBox.Size = New System.Drawing.Size(103, 95)
        Me.lstFromDropDownComboBox.TabIndex = 4
        '
        'lstFromDropDownListComboBox
        '
        Me.lstFromDropDownListComboBox.FormattingEnabled = True
        Me.lstFromDropDownListComboBox.Location = New System.Drawing.Point(528, 18)
        Me.lstFromDropDownListComboBox.Name = "lstFromDropDownListComboBox"
        Me.lstFromDropDownListComboBox.Size = New System.Drawing.Size(100, 95)
        Me.lstFromDropDownListComboBox.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lstFromCheckedListBox)
        Me.GroupBox2.Controls.Add(Me.lstFromDropDownListComboBox)
        Me.GroupBox2.Controls.Add(Me.lstFromSimpleComboBox)
        Me.GroupBox2.Controls.Add(Me.lstFromDropDownComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(703, 119)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selections"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(239, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Label5"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 392)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.clbBeverageChoice)
        Me.Name = "Form1"
        Me.Text = "Choice of Beverages"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents clbBeverageChoice As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDropDownList As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboSimple As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstFromCheckedListBox As System.Windows.Forms.ListBox
    Friend WithEvents lstFromSimpleComboBox As System.Windows.Forms.ListBox
    Friend WithEvents lstFromDropDownComboBox As System.Windows.Forms.ListBox
    Friend WithEvents lstFromDropDownListComboBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
