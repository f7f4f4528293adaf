''' <summary>
''' The jobs of Form1, through the window as the program makes and shows it, against the PartDB
''' that setup.sh loads, restored before each test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form1

    Public Sub New()
        RestorePartDB()
        form = ShowForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OpeningShowsTheBumperTablesWithEveryPairDisabled()
        For Each panel As Panel In Panels(form)
            If panel.Tab = 0 Then
                AssertShowsPartDB(panel)
            End If
            Assert.False(panel.Save.Enabled, panel.Table)
            Assert.False(panel.Cancel.Enabled, panel.Table)
        Next
    End Sub

    <Fact>
    Public Sub SaveWritesAnEditWhoseRowIsStillOpen()
        Dim panel As Panel = Panels(form)(9)
        SelectTab(form, panel.Tab)
        Dim last As Integer = panel.Grid.Rows.Count - 1
        EditCell(panel, last, "7.25")
        Assert.Equal("更新しました。", ClickReadingMessage(panel.Save))
        Assert.Equal(7.25, Stored(panel, panel.Column, panel.Grid.Rows(last).Cells(0).Value))
        Assert.False(panel.Save.Enabled)
        Assert.False(panel.Cancel.Enabled)
    End Sub

    <Fact>
    Public Sub TwoCoatSolidSavesAndCancelsItsOwnTable()
        Dim panel As Panel = Panels(form)(12)
        SelectTab(form, panel.Tab)
        EditCell(panel, 0, "0.95")
        Assert.Equal("更新しました。", ClickReadingMessage(panel.Save))
        Assert.Equal(0.95, Stored(panel, "Sisu", 1))
        EditCell(panel, 0, "0.15")
        ClickReadingMessage(panel.Cancel)
        Assert.Equal(0.95, panel.Grid.Rows(0).Cells(2).Value)
        Assert.False(panel.Save.Enabled)
        Assert.False(panel.Cancel.Enabled)
    End Sub

End Class
