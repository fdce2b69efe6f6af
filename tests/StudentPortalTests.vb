''' <summary>
''' Tests the student portal form through xUnit facts that click its buttons and inspect its list
''' boxes and message dialog. xUnit builds a new instance for each fact, so each test gets a fresh
''' portal, which the constructor shows. Dispose then closes every open form, so dialogs from one
''' test do not carry into the next. The helpers find controls by name anywhere in the portal's
''' control tree and read the dialog's label text. One fact skips the form and runs the built
''' executable under mono instead.
''' </summary>
Public Class StudentPortalTests
    Implements IDisposable

    Private ReadOnly portal As New Team3AdvisingSytem.StudentPortal()

    Public Sub New()
        portal.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because disposing a form removes it from OpenForms, and
        ' changing that collection while looping over it would fail.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Searches nested containers too; it throws if no control has the name or if the control
        ' is not of type T.
        Return DirectCast(portal.Controls.Find(name, True)(0), T)
    End Function

    Private Function Items(name As String) As String()
        Return Find(Of ListBox)(name).Items.Cast(Of String)().ToArray()
    End Function

    Private Function Message() As String
        ' Reads the message dialog's label text; it fails if no form named MessageDialog is open.
        Return Application.OpenForms("MessageDialog").Controls("Label1").Text
    End Function

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Team3AdvisingSytem.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Try
                ' WaitForExit returns False when the process is still running after 3000 ms, so
                ' the test passes only if the program stays up.
                Assert.False(program.WaitForExit(3000))
            Finally
                ' Kill is skipped if the process has already exited.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AddAsksForSelectionRejectsPrerequisiteAndMovesCourse()
        Dim available = Find(Of ListBox)("listAvailableCourses")
        Dim add = Find(Of Button)("btnAddEnrollment")
        add.PerformClick()
        Assert.Equal("You must first select a course before adding to your future enrollment.", Message())

        available.SelectedItem = "CIS-622-I13"
        add.PerformClick()
        Assert.Equal("Course Prerequisite CIS-615-I03 not completed.  Course not added to current enrollment.", Message())
        ' A rejected add must leave all five available courses in place.
        Assert.Equal(5, available.Items.Count)
        Assert.Empty(Items("listEnrolledCourses"))

        available.SelectedItem = "EC-692-I03"
        add.PerformClick()
        Assert.Equal("Course added successfully.", Message())
        Assert.Equal({"EC-692-I03"}, Items("listEnrolledCourses"))
        Assert.DoesNotContain("EC-692-I03", Items("listAvailableCourses"))
        Assert.True(Find(Of Button)("btnRemoveEnrollment").Enabled)
    End Sub

    <Fact>
    Public Sub RemoveAsksForSelectionThenReturnsCourseInOrder()
        Dim remove = Find(Of Button)("btnRemoveEnrollment")
        Find(Of ListBox)("listAvailableCourses").SelectedItem = "CIS-615-I03"
        Find(Of Button)("btnAddEnrollment").PerformClick()
        remove.PerformClick()
        Assert.Equal("You must first select a course to remove.", Message())

        Find(Of ListBox)("listEnrolledCourses").SelectedItem = "CIS-615-I03"
        remove.PerformClick()
        Assert.Equal("Course removed.", Message())
        ' The removed course must return to its alphabetical position, not be added at the end.
        Assert.Equal({"CIS-615-I03", "CIS-622-I13", "CIS-636-I03", "EC-692-I03", "EMB-612-I13"}, Items("listAvailableCourses"))
        Assert.Empty(Items("listEnrolledCourses"))
        Assert.False(remove.Enabled)
    End Sub

    <Fact>
    Public Sub ExitClosesOpenForms()
        ' With no course selected, clicking Add opens the message dialog, so Exit must close that
        ' dialog as well as the portal.
        Find(Of Button)("btnAddEnrollment").PerformClick()
        Find(Of Button)("Button1").PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
