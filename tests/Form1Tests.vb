''' <summary>
''' The jobs of Form1, through the window as the program makes and shows it, against the PartDB
''' that setup.sh loads, restored before each test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' One window per test, shown after PartDB is restored; tests that need a clean window for each
    ''' case make their own with ShowForm1.
    ''' </summary>
    Private ReadOnly form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so PartDB is restored before the form is shown
    ''' and reads its rows.
    ''' </summary>
    Public Sub New()
        RestorePartDB()
        form = ShowForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OpeningShowsTheBumperTablesWithEveryPairDisabled()
        ' Only tab 0 is visible on opening, so only its grids are compared with PartDB, but every
        ' pair must start disabled.
        For Each panel As Panel In Panels(form)
            If panel.Tab = 0 Then
                AssertShowsPartDB(panel)
            End If
            AssertPair(panel, False)
        Next
    End Sub

    <Fact>
    Public Sub SelectingATabShowsWhatPartDBHoldsNow()
        For Each panel As Panel In Panels(form)
            ' Adds 1 to each row's number column behind every panel after the form has read them,
            ' so a grid still showing its opening values no longer matches PartDB.
            Query("UPDATE `" & panel.Table & "` SET `" & panel.Column & "` = `" & panel.Column & "` + @p0", 1)
        Next
        ' Tab 0 comes last, after it has been left, so its grid must be read again on selection
        ' rather than kept from opening.
        For Each tab As Integer In {1, 2, 0}
            SelectTab(form, tab)
            For Each panel As Panel In Panels(form)
                If panel.Tab = tab Then
                    AssertShowsPartDB(panel)
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub AnEditEnablesItsOwnPairAlone()
        ' Each of the 16 panels gets a fresh window, so an earlier edit cannot leave another pair
        ' enabled.
        For i As Integer = 0 To 15
            Using window As Form1 = ShowForm1()
                Dim edited As Panel = Panels(window)(i)
                SelectTab(window, edited.Tab)
                EditCell(edited, 0, "9.5")
                For Each panel As Panel In Panels(window)
                    ' Compared by grid, since each Panels call builds new Panel objects.
                    AssertPair(panel, panel.Grid Is edited.Grid)
                Next
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Each edit is in the first row, which has been current since the tab filled, so the row is
    ''' still open when 更新 is pressed; in 2トーン割増 it is also the last and only row.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheEditToItsPanelsOwnTable()
        For Each panel As Panel In Panels(form)
            SelectTab(form, panel.Tab)
            ' The key is read before the edit so Stored finds the same row afterwards.
            Dim key As Object = panel.Grid.Rows(0).Cells(0).Value
            EditCell(panel, 0, "9.5")
            Assert.Equal("更新しました。", ClickReadingMessage(panel.Save))
            Assert.Equal(9.5, Stored(panel, key))
            AssertPair(panel, False)
        Next
    End Sub

    <Fact>
    Public Sub CancelShowsWhatPartDBHoldsAgain()
        For Each panel As Panel In Panels(form)
            SelectTab(form, panel.Tab)
            EditCell(panel, 0, "9.5")
            Assert.Null(ClickReadingMessage(panel.Cancel))
            AssertShowsPartDB(panel)
            AssertPair(panel, False)
        Next
    End Sub

    <Fact>
    Public Sub CloseOnEachTabClosesTheWindow()
        For Each tab As Integer In {0, 1, 2}
            Using window As Form1 = ShowForm1()
                SelectTab(window, tab)
                ' The close buttons are listed in tab order, so the tab index picks the button on
                ' that tab.
                Dim close As Button = {window.BtnExtT1, window.BtnExtT2, window.BtnExtT3}(tab)
                close.PerformClick()
                Application.DoEvents()
                Assert.True(window.IsDisposed, "tab " & tab)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ASaveThatPartDBRefusesShowsItsErrorAndLeavesThePairEnabledUntilCancel()
        For Each panel As Panel In Panels(form)
            SelectTab(form, panel.Tab)
            ' With the row behind the first grid row deleted, saving its edit makes PartDB refuse
            ' it, and the message names a concurrency error.
            Query("DELETE FROM `" & panel.Table & "` WHERE `" & panel.Key & "` = @p0", panel.Grid.Rows(0).Cells(0).Value)
            EditCell(panel, 0, "9.5")
            Assert.Contains("Concurrency", ClickReadingMessage(panel.Save))
            AssertPair(panel, True)
            ClickReadingMessage(panel.Cancel)
            AssertShowsPartDB(panel)
            AssertPair(panel, False)
        Next
    End Sub

End Class
