' Checks that the generated startup builds a main form whose welcome page lies inside the visible
' client area while every other page lies outside it, and that showing and closing the form leaves
' its controls as they were. Reflection reaches the non-public OnCreateMainForm and MainForm
' members of the generated application class, so the form is built the way a real start builds it.
Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub TheStartOpensTheMainWindowOnItsWelcomePage()
        Dim application As New Global.My.MyApplication()
        ' This call must come first, because it is what assigns the MainForm that the next line
        ' reads.
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(application, Nothing)
        Dim form As App.MainForm = GetType(Global.My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(application)
        Try
            Dim client As New Drawing.Rectangle(Drawing.Point.Empty, form.ClientSize)
            Assert.True(form.Controls.Contains(form.Panel_Welcome))
            Assert.True(client.Contains(form.Panel_Welcome.Bounds))
            For Each page As Control In New Control() {form.Panel_Starting, form.Panel_Main, form.Panel_Detailed, form.Panel_Log, form.Panel_PreparingCleanup, form.Panel_Cleanup, form.Panel_DONE, form.Panel_Warning, form.Panel_Settings}
                Assert.False(client.IntersectsWith(page.Bounds), page.Bounds.ToString())
            Next
            For Each onWelcome As Control In New Control() {form.Button1, form.Button6, form.Button12, form.newsline}
                Assert.Same(form.Panel_Welcome, onWelcome.Parent)
            Next
            Dim count As Integer = form.Controls.Count
            ' Cancelling the close keeps the form alive, so the count compares controls before
            ' Show with controls after Show and Close.
            AddHandler form.FormClosing, Sub(sender, e) e.Cancel = True
            form.Show()
            form.Close()
            Assert.Equal(count, form.Controls.Count)
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
