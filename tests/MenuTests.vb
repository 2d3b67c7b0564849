Imports System.Drawing
Imports System.Windows.Forms
Imports AxShockwaveFlashObjects
Imports Xunit
Imports キッズスタディ_5歳版

' Form1.br is Shared, so every test stays in this one class and runs after the one before.
Public Class MenuTests

    Private Shared Function OpenMenu() As Form1
        Dim menu As New Form1
        ' Show puts the menu in Application.OpenForms, which IsOpen and CloseAll both read.
        menu.Show()
        Return menu
    End Function

    Private Shared Function Icon(ByVal menu As Form1, ByVal n As Integer) As AxShockwaveFlash
        ' Find searches nested containers such as gb1, and indexing the empty result throws if no
        ' icon has that number.
        Return CType(menu.Controls.Find("AxShockwaveFlash" & n, True)(0), AxShockwaveFlash)
    End Function

    Private Shared Sub Send(ByVal menu As Form1, ByVal n As Integer, ByVal args As String)
        Icon(menu, n).RaiseOnFSCommand(Icon(menu, n), New _IShockwaveFlashEvents_FSCommandEvent("", args))
    End Sub

    ' Focus passes the banner first, so an icon entered last time is entered again. The stand-in
    ' raises Enter once the current message is done.
    Private Shared Sub EnterIcon(ByVal menu As Form1, ByVal n As Integer)
        menu.ActiveControl = Icon(menu, 16)
        menu.ActiveControl = Icon(menu, n)
        ' DoEvents delivers the deferred Enter, so the handler's effects are in place before the
        ' caller asserts.
        Application.DoEvents()
    End Sub

    Private Shared Function IsOpen(ByVal form As Form) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Contains(form)
    End Function

    ' Dispose closes a form without its Closed event, so a menu left open does not end the run.
    Private Shared Sub CloseAll()
        ' ToList takes a copy first, because each Dispose removes a form from OpenForms while the
        ' loop runs.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub OpeningLoadsEachIconClearsOldMarksAndPinsTheSize()
        ' A leftover mark is set first, so the check below shows that opening resets every mark.
        Form1.br(3) = 1
        Dim menu = OpenMenu()
        Try
            Assert.EndsWith("\ti.swf", Icon(menu, 1).Movie)
            Assert.EndsWith("\natei.swf", Icon(menu, 5).Movie)
            Assert.EndsWith("\yasai.swf", Icon(menu, 9).Movie)
            Assert.EndsWith("\gsentaku.swf", Icon(menu, 16).Movie)
            Assert.All(Form1.br, Sub(mark) Assert.Equal(0, mark))
            Assert.Equal(New Size(1048, 510), menu.Size)
            Assert.Equal(New Size(792, 296), menu.Controls.Find("gb1", True)(0).Size)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub TopicMovieEndMarksAndFinUnmarksItsOwnTopic()
        Dim menu = OpenMenu()
        Try
            ' Icon n owns mark n - 1; for example, icon 5 owns br(4).
            For n = 1 To 10
                Send(menu, n, "end")
                ' Args other than "end" or "fin" leave the mark unchanged, and the sum of 1 shows
                ' that no other topic was marked.
                Send(menu, n, "other")
                Assert.Equal(1, Form1.br(n - 1))
                Assert.Equal(1, Form1.br.Sum())
                Send(menu, n, "fin")
                Send(menu, n, "other")
                Assert.Equal(0, Form1.br.Sum())
            Next
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub AllIconMarksEveryTopicAgainOnlyAfterATopicMovieSendsACommand()
        Dim menu = OpenMenu()
        Try
            ' This topic command is what allows icon 11 to mark all ten topics.
            Send(menu, 3, "end")
            EnterIcon(menu, 11)
            Assert.All(Form1.br, Sub(mark) Assert.Equal(1, mark))
            Assert.False(Icon(menu, 3).Playing)
            Assert.True(Icon(menu, 10).Playing)

            ' After one mark is cleared, a second entry with no new topic command must not set it
            ' again.
            Form1.br(0) = 0
            EnterIcon(menu, 11)
            Assert.Equal(0, Form1.br(0))

            ' Even "other" from a topic icon counts as a command that allows the next all-mark.
            Send(menu, 2, "other")
            EnterIcon(menu, 11)
            Assert.Equal(1, Form1.br(0))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub StartIconOpensTheLowestMarkedLessonOrShowsNosen()
        Dim menu = OpenMenu()
        Dim other As New Form12
        other.Show()
        Try
            ' The marks start at zero because opening the menu cleared them.
            EnterIcon(menu, 12)
            Assert.EndsWith("\nosen.swf", Icon(menu, 16).Movie)
            Assert.True(IsOpen(menu))

            Send(menu, 5, "end")
            ' Topics 5 and 2 are marked, and the lowest, topic 2, opens Form3 rather than Form6.
            Send(menu, 2, "end")
            EnterIcon(menu, 12)
            Assert.False(IsOpen(menu))
            Assert.Single(Application.OpenForms.OfType(Of Form3)())
            Assert.Empty(Application.OpenForms.OfType(Of Form6)())
            ' The unrelated form stays open, so leaving the menu this way does not end the
            ' program.
            Assert.True(IsOpen(other))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub BackIconOpensForm12AndKeepsTheProgramRunning()
        Dim menu = OpenMenu()
        Dim other As New Form2
        other.Show()
        Try
            EnterIcon(menu, 13)
            Assert.False(IsOpen(menu))
            Assert.Single(Application.OpenForms.OfType(Of Form12)())
            Assert.True(IsOpen(other))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingTheMenuItselfEndsTheProgram()
        Dim menu = OpenMenu()
        Dim other As New Form2
        other.Show()
        ' Close raises Closed, which Dispose in CloseAll does not, so only this path ends the
        ' program.
        menu.Close()
        Assert.False(IsOpen(other))
        ' Application.Exit left a quit message, which would stop the next test's first DoEvents.
        Application.DoEvents()
    End Sub
End Class
