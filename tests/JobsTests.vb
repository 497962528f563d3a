''' <summary>
''' Checks that the application opens Form2 as its main form, that clicking the form's link marks it
''' visited, and that a changed setting is saved at shutdown and survives a reload. Reflection
''' reaches protected framework members so that each path runs without showing windows or starting
''' the message loop.
''' </summary>
Public Class JobsTests

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm so the form the application assigns to MainForm can
    ''' be inspected directly.
    ''' </summary>
    Private Class StartedApplication
        Inherits Global.הקראת_סתם.My.MyApplication

        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm2TheMainForm()
        Assert.IsType(Of Global.הקראת_סתם.Form2)(New StartedApplication().CreatedMainForm())
    End Sub

    <Fact>
    Public Sub EmailLinkClickMarksTheLinkVisited()
        Using form As New Global.הקראת_סתם.Form2()
            Dim link = form.LinkLabel1
            ' OnLinkClicked is non-public on LinkLabel, so reflection raises the click as a user
            ' would.
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
            Try
                onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is System.ComponentModel.Win32Exception
                ' Mono's Process.Start of a URL throws here instead of opening the mail handler.
            End Try
            Assert.True(link.LinkVisited)
        End Using
    End Sub

    <Fact>
    Public Sub SettingChangedIsSavedOnExitAndReadBack()
        Dim settings = Global.הקראת_סתם.My.Settings
        Try
            ' Resetting first makes the starting value the default False, whatever an earlier run
            ' stored.
            settings.Reset()
            Assert.False(settings.הפעל_בפתיחה)
            settings.הפעל_בפתיחה = True
            ' OnShutdown is protected, so it is invoked by reflection to run the exit path that
            ' should persist settings.
            Dim onShutdown = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance)
            onShutdown.Invoke(Global.הקראת_סתם.My.Application, Nothing)
            ' Reload drops the in-memory value and rereads the stored one, so True here shows the
            ' value was actually written.
            settings.Reload()
            Assert.True(settings.הפעל_בפתיחה)
        Finally
            ' Resetting again keeps the True value from carrying over into later runs.
            settings.Reset()
        End Try
    End Sub
End Class
