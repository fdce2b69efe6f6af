''' <summary>
''' Moves course codes between an available list and an enrolled list, and reports every outcome
''' through the shared MessageDialog form by setting its Label1 text before showing it. When adding,
''' the selected code is checked: three codes move to the enrolled list and enable the remove
''' button, two are refused with a prerequisite message, and any other code does nothing. When
''' removing, the selection moves back, the available list is re-sorted, and the remove button is
''' disabled once nothing is enrolled.
''' </summary>
Public Class StudentPortal
    Private Sub StudentPortal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAddEnrollment_Click(sender As Object, e As EventArgs) Handles btnAddEnrollment.Click


        If listAvailableCourses.SelectedItem Is Nothing Then
            MessageDialog.Label1.Text = "You must first select a course before adding to your future enrollment."
            MessageDialog.Show()
        Else

            ' The selection is compared with string literals, so a code that isn't listed falls
            ' through with no message and no change.
            Select Case listAvailableCourses.SelectedItem
                Case "CIS-615-I03"
                    ' The add comes before the remove because SelectedItem is Nothing once the
                    ' selected item has been removed.
                    listEnrolledCourses.Items.Add(listAvailableCourses.SelectedItem)
                    listAvailableCourses.Items.Remove(listAvailableCourses.SelectedItem)
                    MessageDialog.Label1.Text = "Course added successfully."
                    MessageDialog.Show()
                    btnRemoveEnrollment.Enabled = True

                Case "CIS-622-I13"
                    MessageDialog.Label1.Text = "Course Prerequisite CIS-615-I03 not completed.  Course not added to current enrollment."
                    MessageDialog.Show()
                Case "CIS-636-I03"
                    MessageDialog.Label1.Text = "Course Prerequisite CIS-615-I03 not completed.  Course not added to current enrollment."
                    MessageDialog.Show()
                Case "EC-692-I03"
                    listEnrolledCourses.Items.Add(listAvailableCourses.SelectedItem)
                    listAvailableCourses.Items.Remove(listAvailableCourses.SelectedItem)
                    MessageDialog.Label1.Text = "Course added successfully."
                    MessageDialog.Show()
                    btnRemoveEnrollment.Enabled = True

                Case "EMB-612-I13"
                    listEnrolledCourses.Items.Add(listAvailableCourses.SelectedItem)
                    listAvailableCourses.Items.Remove(listAvailableCourses.SelectedItem)
                    MessageDialog.Label1.Text = "Course added successfully."
                    MessageDialog.Show()
                    btnRemoveEnrollment.Enabled = True
            End Select
        End If

    End Sub

    Private Sub btnRemoveEnrollment_Click(sender As Object, e As EventArgs) Handles btnRemoveEnrollment.Click

        If listEnrolledCourses.SelectedItem Is Nothing Then
            MessageDialog.Label1.Text = "You must first select a course to remove."
            MessageDialog.Show()
        Else
            ' The same order is needed here: copy first, then remove.
            listAvailableCourses.Items.Add(listEnrolledCourses.SelectedItem)
            listEnrolledCourses.Items.Remove(listEnrolledCourses.SelectedItem)

            ' The count reaches zero only after the last enrolled course is removed.
            If listEnrolledCourses.Items.Count = 0 Then
                btnRemoveEnrollment.Enabled = False
            End If

            MessageDialog.Label1.Text = "Course removed."
            MessageDialog.Show()

            ' Items.Add appends to the end, and turning on Sorted puts the returned course back in
            ' order.
            listAvailableCourses.Sorted = True

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Application.Exit()

    End Sub
End Class
