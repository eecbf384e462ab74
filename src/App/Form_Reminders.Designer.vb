<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Reminders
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DateTimePicker_Start = New System.Windows.Forms.DateTimePicker()
        Me.NumericUpDown_Amount = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Unit = New System.Windows.Forms.ComboBox()
        Me.Button_Calculate = New System.Windows.Forms.Button()
        Me.Label_DueDate = New System.Windows.Forms.Label()
        Me.Label_DueTime = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker_Start
        '
        Me.DateTimePicker_Start.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.DateTimePicker_Start.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_Start.Location = New System.Drawing.Point(12, 12)
        Me.DateTimePicker_Start.Name = "DateTimePicker_Start"
        Me.DateTimePicker_Start.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker_Start.TabIndex = 0
        '
        'NumericUpDown_Amount
        '
        Me.NumericUpDown_Amount.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown_Amount.Name = "NumericUpDown_Amount"
        Me.NumericUpDown_Amount.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Amount.TabIndex = 1
        '
        'ComboBox_Unit
        '
        Me.ComboBox_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Unit.Items.AddRange(New Object() {"Minutes", "Hours", "Days", "Weeks", "Months", "Years"})
        Me.ComboBox_Unit.Location = New System.Drawing.Point(84, 44)
        Me.ComboBox_Unit.Name = "ComboBox_Unit"
        Me.ComboBox_Unit.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox_Unit.TabIndex = 2
        '
        'Button_Calculate
        '
        Me.Button_Calculate.Location = New System.Drawing.Point(12, 76)
        Me.Button_Calculate.Name = "Button_Calculate"
        Me.Button_Calculate.Size = New System.Drawing.Size(200, 23)
        Me.Button_Calculate.TabIndex = 3
        Me.Button_Calculate.Text = "Calculate"
        '
        'Label_DueDate
        '
        Me.Label_DueDate.Location = New System.Drawing.Point(12, 110)
        Me.Label_DueDate.Name = "Label_DueDate"
        Me.Label_DueDate.Size = New System.Drawing.Size(200, 20)
        '
        'Label_DueTime
        '
        Me.Label_DueTime.Location = New System.Drawing.Point(12, 136)
        Me.Label_DueTime.Name = "Label_DueTime"
        Me.Label_DueTime.Size = New System.Drawing.Size(200, 20)
        '
        'Form_Reminders
        '
        Me.ClientSize = New System.Drawing.Size(224, 168)
        Me.Controls.Add(Me.DateTimePicker_Start)
        Me.Controls.Add(Me.NumericUpDown_Amount)
        Me.Controls.Add(Me.ComboBox_Unit)
        Me.Controls.Add(Me.Button_Calculate)
        Me.Controls.Add(Me.Label_DueDate)
        Me.Controls.Add(Me.Label_DueTime)
        Me.Name = "Form_Reminders"
        Me.Text = "Reminders"
        CType(Me.NumericUpDown_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateTimePicker_Start As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericUpDown_Amount As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Unit As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Calculate As System.Windows.Forms.Button
    Friend WithEvents Label_DueDate As System.Windows.Forms.Label
    Friend WithEvents Label_DueTime As System.Windows.Forms.Label
End Class
