' One test a job of ../shared/JOBS.md, each through the program's own forms (My.Forms default instances).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests
    Implements IDisposable

    Private ReadOnly StartDirectory As String = Environment.CurrentDirectory
    Private ReadOnly WorkDirectory As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' The current directory is process-wide state, which is one reason parallel test runs are
    ''' turned off for this assembly.
    ''' </summary>
    Public Sub New()
        ' Mono's Process.Start first runs an executable file that the whole address names, relative to here.
        Environment.CurrentDirectory = WorkDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied with ToList first, because closing a form removes it from
        ' Application.OpenForms while the loop would still be enumerating that collection.
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Environment.CurrentDirectory = StartDirectory
        ' The working directory is restored before the recursive delete, so the process is no
        ' longer standing inside the folder being removed.
        Directory.Delete(WorkDirectory, True)
    End Sub

    Private Shared Function Shown(name As String) As Form
        ' CallByName reads the named property of My.Forms, so the test shows the same default
        ' instance that the program's own code refers to.
        Dim window As Form = CallByName(draraRa.My.MyProject.Forms, name, CallType.Get)
        window.Show()
        Return window
    End Function

    Private Shared Function OpenNames() As String()
        ' Names are sorted so that assertions do not depend on the order in which windows were
        ' opened.
        Return Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).OrderBy(Function(n) n).ToArray()
    End Function

    Private Shared Sub Click(link As LinkLabel)
        Try
            ' Invoking the protected OnLinkClicked with the first link raises LinkClicked the way
            ' a real click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Catch e As Reflection.TargetInvocationException
            ' Reflection wraps the handler's exception in TargetInvocationException, so the inner
            ' exception is rethrown for Assert.Throws to see.
            Throw e.InnerException
        End Try
    End Sub

    <Fact>
    Sub StartOpensTheMainWindowAndClosingItEndsTheProgram()
        Dim main As draraRa.Start = Nothing
        Dim menu As String() = Nothing
        ' Main blocks in its message loop, so the timer's tick on that loop does the checking:
        ' after 200 ms it records the first form's menu texts and closes it, and Main returns only
        ' once that close ends the program.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       main = Application.OpenForms(0)
                                       menu = main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
                                       main.Close()
                                   End Sub
            timer.Start()
            draraRa.My.MyApplication.Main({})
        End Using
        Assert.StartsWith("draraRa Video Downloader", main.Text)
        Assert.Equal({"draraRa Guest", "Video Download", "About", "Help", "License", "Update"}, menu)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Sub LinksAndGuestMenuHandTheirPageToTheBrowser()
        Dim start As draraRa.Start = Shown("Start")
        Dim download As draraRa.download = Shown("download")
        ' Mono can't reach a browser from here: the Win32Exception shows that the address reached Process.Start.
        For Each clicked As Action In {Sub() Click(start.Login), Sub() Click(start.Join), Sub() Click(start.AsGuest),
                                       Sub() Click(start.lnk_youtube), Sub() Click(start.lnk_lanvirix),
                                       Sub() start.DraraRaGuestToolStripMenuItem.PerformClick(), Sub() Click(download.lnk_lanvirix)}
            ' Every one of the seven actions must throw a Win32Exception on its own.
            Assert.Throws(Of Win32Exception)(clicked)
        Next
    End Sub

    <Fact>
    Sub VideoDownloadMenuOpensTheDownloadWindow()
        Dim start As draraRa.Start = Shown("Start")
        start.DownloadToolStripMenuItem.PerformClick()
        Assert.Equal({"download", "Start"}, OpenNames())
    End Sub

    ' Each of the four windows closes the ones its menu item names and leaves the others open.
    <Theory>
    <InlineData("AboutToolStripMenuItem", "About", "help License")>
    <InlineData("HelpToolStripMenuItem", "help", "License About")>
    <InlineData("LicenseToolStripMenuItem", "License", "About help")>
    <InlineData("UpdateToolStripMenuItem", "UpdateVersion", "About help")>
    Sub MenuOpensItsWindowAndClosesOnlyTheOnesItNames(item As String, opened As String, closed As String)
        Dim start = Shown("Start")
        Dim others = {"About", "help", "License", "UpdateVersion"}
        For Each name In others.Except({opened})
            Shown(name)
        Next
        start.MainMenuStrip.Items(item).PerformClick()
        ' For the About row, help, License and UpdateVersion are shown before the click, so the
        ' expected set is About, help, License, UpdateVersion and Start minus help and License,
        ' which leaves About, Start and UpdateVersion.
        Assert.Equal(others.Concat({"Start"}).Except(closed.Split(" "c)).OrderBy(Function(n) n), OpenNames())
    End Sub

    <Theory>
    <InlineData("Start", "http:/guest.drarara.example/4/tag/")>
    <InlineData("download", "http:/guest.tubeportal.example/4/tag/")>
    Sub SearchHandsItsTagPageWithPlusForSpaces(window As String, tagPage As String)
        ' The address has a single slash, so it works as a relative path of nested folders inside
        ' the work directory.
        Directory.CreateDirectory(tagPage)
        ' The search for "funny cats" should hand on this address with a plus in place of the
        ' space; the script it plants there creates handed-on when Process.Start runs it.
        File.WriteAllText(tagPage & "funny+cats.html", "#!/bin/sh" & vbLf & ": > handed-on" & vbLf)
        ' WaitForExit makes sure the file is executable before the search button is clicked.
        Process.Start("chmod", "+x " & tagPage & "funny+cats.html").WaitForExit()
        Dim form = Shown(window)
        form.Controls("Txt_search").Text = "funny cats"
        CType(form.Controls("Btn_search"), Button).PerformClick()
        ' The script runs in a separate process, so the test polls for up to ten seconds rather
        ' than checking once.
        Assert.True(Threading.SpinWait.SpinUntil(Function() File.Exists("handed-on"), 10000))
    End Sub

    <Theory>
    <InlineData("Start")>
    <InlineData("download")>
    Sub EmptySearchWarnsAndHandsNothingOn(window As String)
        Dim form = Shown(window)
        Dim warning As String = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       ' Single requires exactly one modal form, the warning box
                                       ' opened by the click, and throws if there are none or
                                       ' several.
                                       Dim box = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Modal)
                                       warning = box.Text
                                       box.Close()
                                   End Sub
            timer.Start()
            ' A hand-off would throw here: Mono's Process.Start finds no browser.
            CType(form.Controls("Btn_search"), Button).PerformClick()
        End Using
        Assert.Equal("Warning", warning)
    End Sub
End Class
