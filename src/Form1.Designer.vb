<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lbl_day_desc = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl_month_desc = New System.Windows.Forms.Label()
        Me.lbl_year_desc = New System.Windows.Forms.Label()
        Me.lbl_day = New System.Windows.Forms.Label()
        Me.lbl_month = New System.Windows.Forms.Label()
        Me.lbl_year = New System.Windows.Forms.Label()
        Me.lbl_weekdaynr_desc = New System.Windows.Forms.Label()
        Me.lbl_weekdaynr = New System.Windows.Forms.Label()
        Me.weekday_lst = New System.Windows.Forms.ListBox()
        Me.lbl_shouldWeekday_desc = New System.Windows.Forms.Label()
        Me.lbl_shouldWeekday = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_day_desc
        '
        Me.lbl_day_desc.AutoSize = True
        Me.lbl_day_desc.Location = New System.Drawing.Point(12, 53)
        Me.lbl_day_desc.Name = "lbl_day_desc"
        Me.lbl_day_desc.Size = New System.Drawing.Size(29, 13)
        Me.lbl_day_desc.TabIndex = 0
        Me.lbl_day_desc.Text = "Tag:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(245, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'lbl_month_desc
        '
        Me.lbl_month_desc.AutoSize = True
        Me.lbl_month_desc.Location = New System.Drawing.Point(12, 66)
        Me.lbl_month_desc.Name = "lbl_month_desc"
        Me.lbl_month_desc.Size = New System.Drawing.Size(40, 13)
        Me.lbl_month_desc.TabIndex = 2
        Me.lbl_month_desc.Text = "Monat:"
        '
        'lbl_year_desc
        '
        Me.lbl_year_desc.AutoSize = True
        Me.lbl_year_desc.Location = New System.Drawing.Point(12, 79)
        Me.lbl_year_desc.Name = "lbl_year_desc"
        Me.lbl_year_desc.Size = New System.Drawing.Size(30, 13)
        Me.lbl_year_desc.TabIndex = 3
        Me.lbl_year_desc.Text = "Jahr:"
        '
        'lbl_day
        '
        Me.lbl_day.AutoSize = True
        Me.lbl_day.Location = New System.Drawing.Point(68, 53)
        Me.lbl_day.Name = "lbl_day"
        Me.lbl_day.Size = New System.Drawing.Size(29, 13)
        Me.lbl_day.TabIndex = 4
        Me.lbl_day.Text = "Tag:"
        '
        'lbl_month
        '
        Me.lbl_month.AutoSize = True
        Me.lbl_month.Location = New System.Drawing.Point(68, 66)
        Me.lbl_month.Name = "lbl_month"
        Me.lbl_month.Size = New System.Drawing.Size(40, 13)
        Me.lbl_month.TabIndex = 5
        Me.lbl_month.Text = "Monat:"
        '
        'lbl_year
        '
        Me.lbl_year.AutoSize = True
        Me.lbl_year.Location = New System.Drawing.Point(68, 79)
        Me.lbl_year.Name = "lbl_year"
        Me.lbl_year.Size = New System.Drawing.Size(30, 13)
        Me.lbl_year.TabIndex = 6
        Me.lbl_year.Text = "Jahr:"
        '
        'lbl_weekdaynr_desc
        '
        Me.lbl_weekdaynr_desc.AutoSize = True
        Me.lbl_weekdaynr_desc.Location = New System.Drawing.Point(15, 172)
        Me.lbl_weekdaynr_desc.Name = "lbl_weekdaynr_desc"
        Me.lbl_weekdaynr_desc.Size = New System.Drawing.Size(66, 13)
        Me.lbl_weekdaynr_desc.TabIndex = 7
        Me.lbl_weekdaynr_desc.Text = "Wochentag:"
        '
        'lbl_weekdaynr
        '
        Me.lbl_weekdaynr.AutoSize = True
        Me.lbl_weekdaynr.Location = New System.Drawing.Point(87, 172)
        Me.lbl_weekdaynr.Name = "lbl_weekdaynr"
        Me.lbl_weekdaynr.Size = New System.Drawing.Size(66, 13)
        Me.lbl_weekdaynr.TabIndex = 8
        Me.lbl_weekdaynr.Text = "Wochentag:"
        '
        'weekday_lst
        '
        Me.weekday_lst.Enabled = False
        Me.weekday_lst.FormattingEnabled = True
        Me.weekday_lst.Items.AddRange(New Object() {"0 = Sonntag", "1 = Montag", "2 = Dienstag", "3 = Mittwoch", "4 = Donnerstag", "5 = Freitag", "6 = Samstag", "7 = ungültig"})
        Me.weekday_lst.Location = New System.Drawing.Point(15, 188)
        Me.weekday_lst.Name = "weekday_lst"
        Me.weekday_lst.Size = New System.Drawing.Size(245, 17)
        Me.weekday_lst.TabIndex = 9
        '
        'lbl_shouldWeekday_desc
        '
        Me.lbl_shouldWeekday_desc.AutoSize = True
        Me.lbl_shouldWeekday_desc.Location = New System.Drawing.Point(11, 92)
        Me.lbl_shouldWeekday_desc.Name = "lbl_shouldWeekday_desc"
        Me.lbl_shouldWeekday_desc.Size = New System.Drawing.Size(56, 13)
        Me.lbl_shouldWeekday_desc.TabIndex = 10
        Me.lbl_shouldWeekday_desc.Text = "Weekday:"
        '
        'lbl_shouldWeekday
        '
        Me.lbl_shouldWeekday.AutoSize = True
        Me.lbl_shouldWeekday.Location = New System.Drawing.Point(68, 92)
        Me.lbl_shouldWeekday.Name = "lbl_shouldWeekday"
        Me.lbl_shouldWeekday.Size = New System.Drawing.Size(21, 13)
        Me.lbl_shouldWeekday.TabIndex = 11
        Me.lbl_shouldWeekday.Text = "wd"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 265)
        Me.Controls.Add(Me.lbl_shouldWeekday)
        Me.Controls.Add(Me.lbl_shouldWeekday_desc)
        Me.Controls.Add(Me.weekday_lst)
        Me.Controls.Add(Me.lbl_weekdaynr)
        Me.Controls.Add(Me.lbl_weekdaynr_desc)
        Me.Controls.Add(Me.lbl_year)
        Me.Controls.Add(Me.lbl_month)
        Me.Controls.Add(Me.lbl_day)
        Me.Controls.Add(Me.lbl_year_desc)
        Me.Controls.Add(Me.lbl_month_desc)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl_day_desc)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_day_desc As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_month_desc As System.Windows.Forms.Label
    Friend WithEvents lbl_year_desc As System.Windows.Forms.Label
    Friend WithEvents lbl_day As System.Windows.Forms.Label
    Friend WithEvents lbl_month As System.Windows.Forms.Label
    Friend WithEvents lbl_year As System.Windows.Forms.Label
    Friend WithEvents lbl_weekdaynr_desc As System.Windows.Forms.Label
    Friend WithEvents lbl_weekdaynr As System.Windows.Forms.Label
    Friend WithEvents weekday_lst As System.Windows.Forms.ListBox
    Friend WithEvents lbl_shouldWeekday_desc As System.Windows.Forms.Label
    Friend WithEvents lbl_shouldWeekday As System.Windows.Forms.Label

End Class
