<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StudentPortal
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
        Me.btnAddEnrollment = New System.Windows.Forms.Button()
        Me.btnRemoveEnrollment = New System.Windows.Forms.Button()
        Me.listAvailableCourses = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.listEnrolledCourses = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstCompletedCourses = New System.Windows.Forms.ListBox()
        Me.lblCompletedCourses = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAddEnrollment)
        Me.GroupBox1.Controls.Add(Me.btnRemoveEnrollment)
        Me.GroupBox1.Controls.Add(Me.listAvailableCourses)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.listEnrolledCourses)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lstCompletedCourses)
        Me.GroupBox1.Controls.Add(Me.lblCompletedCourses)
        Me.GroupBox1.Location = New System.Drawing.Point(59, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 301)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Student Portal"
        '
        'btnAddEnrollment
        '
        Me.btnAddEnrollment.Location = New System.Drawing.Point(384, 222)
        Me.btnAddEnrollment.Name = "btnAddEnrollment"
        Me.btnAddEnrollment.Size = New System.Drawing.Size(123, 58)
        Me.btnAddEnrollment.TabIndex = 8
        Me.btnAddEnrollment.Text = "Add to Enrollment"
        Me.btnAddEnrollment.UseVisualStyleBackColor = True
        '
        'btnRemoveEnrollment
        '
        Me.btnRemoveEnrollment.Enabled = False
        Me.btnRemoveEnrollment.Location = New System.Drawing.Point(191, 222)
        Me.btnRemoveEnrollment.Name = "btnRemoveEnrollment"
        Me.btnRemoveEnrollment.Size = New System.Drawing.Size(123, 58)
        Me.btnRemoveEnrollment.TabIndex = 7
        Me.btnRemoveEnrollment.Text = "Remove Enrollment"
        Me.btnRemoveEnrollment.UseVisualStyleBackColor = True
        '
        'listAvailableCourses
        '
        Me.listAvailableCourses.FormattingEnabled = True
        Me.listAvailableCourses.Items.AddRange(New Object() {"CIS-615-I03", "CIS-622-I13", "CIS-636-I03", "EC-692-I03", "EMB-612-I13"})
        Me.listAvailableCourses.Location = New System.Drawing.Point(384, 43)
        Me.listAvailableCourses.Name = "listAvailableCourses"
        Me.listAvailableCourses.Size = New System.Drawing.Size(123, 160)
        Me.listAvailableCourses.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(372, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Available Courses"
        '
        'listEnrolledCourses
        '
        Me.listEnrolledCourses.FormattingEnabled = True
        Me.listEnrolledCourses.Location = New System.Drawing.Point(191, 43)
        Me.listEnrolledCourses.Name = "listEnrolledCourses"
        Me.listEnrolledCourses.Size = New System.Drawing.Size(123, 160)
        Me.listEnrolledCourses.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(185, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Classes Enrolled For Summer 2020"
        '
        'lstCompletedCourses
        '
        Me.lstCompletedCourses.Enabled = False
        Me.lstCompletedCourses.FormattingEnabled = True
        Me.lstCompletedCourses.Items.AddRange(New Object() {"MBA-600-I03", "MBA-601-I13", "AC-642-I13"})
        Me.lstCompletedCourses.Location = New System.Drawing.Point(30, 43)
        Me.lstCompletedCourses.Name = "lstCompletedCourses"
        Me.lstCompletedCourses.Size = New System.Drawing.Size(123, 160)
        Me.lstCompletedCourses.TabIndex = 2
        '
        'lblCompletedCourses
        '
        Me.lblCompletedCourses.AutoSize = True
        Me.lblCompletedCourses.Location = New System.Drawing.Point(27, 27)
        Me.lblCompletedCourses.Name = "lblCompletedCourses"
        Me.lblCompletedCourses.Size = New System.Drawing.Size(98, 13)
        Me.lblCompletedCourses.TabIndex = 1
        Me.lblCompletedCourses.Text = "Completed Courses"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(496, 331)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 26)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Exit Use Case"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StudentPortal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(631, 369)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "StudentPortal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Student Portal - Add/Remove Class Use Case"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblCompletedCourses As Label
    Friend WithEvents lstCompletedCourses As ListBox
    Friend WithEvents listEnrolledCourses As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents listAvailableCourses As ListBox
    Friend WithEvents btnAddEnrollment As Button
    Friend WithEvents btnRemoveEnrollment As Button
    Friend WithEvents Button1 As Button
End Class
