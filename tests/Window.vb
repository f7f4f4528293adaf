Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports MySqlConnector

''' <summary>
''' What the tests share: PartDB restored from db/PartDB.sql, Form1 made and shown as the program
''' does, a cell edited as a user edits it, a click whose message box is read and closed, and the
''' window's 16 panels.
''' </summary>
Public Module Window

    ''' <summary>
    ''' One panel of the window: its grid, its 更新 and Cancel, and the number column the tests edit.
    ''' The table and its key are the grid's own binding.
    ''' </summary>
    Public Class Panel
        Public ReadOnly Grid As DataGridView, Save As Button, Cancel As Button, Column As String

        Public Sub New(grid As DataGridView, save As Button, cancel As Button, column As String)
            Me.Grid = grid : Me.Save = save : Me.Cancel = cancel : Me.Column = column
        End Sub

        Public ReadOnly Property Table As String
            Get
                Return CType(Grid.DataSource, BindingSource).DataMember
            End Get
        End Property

        Public ReadOnly Property Key As String
            Get
                Return Grid.Columns(0).DataPropertyName
            End Get
        End Property

        ''' <summary>Index of the tab that holds the panel.</summary>
        Public ReadOnly Property Tab As Integer
            Get
                Dim page As Control = Grid
                Do Until TypeOf page Is TabPage
                    page = page.Parent
                Loop
                Return CType(page.Parent, TabControl).TabPages.IndexOf(CType(page, TabPage))
            End Get
        End Property
    End Class

    Public Function Panels(form As Form1) As Panel()
        Return {
            New Panel(form.dgBampaBetuchyousyoku, form.BtnEdit1, form.BtnCan1, "sisu1"),
            New Panel(form.dgBampaJyoukenDB, form.BtnEdit2, form.BtnCan2, "Sisu"),
            New Panel(form.dgBampaTantaiDB, form.BtnEdit3, form.BtnCan3, "Sisu"),
            New Panel(form.dgBanpaDB, form.BtnEdit4, form.BtnCan4, "Sisu"),
            New Panel(form.DgSasyuDB, form.BtnEditFuka1, form.BtnCanFuka1, "Sisu"),
            New Panel(form.DgSutoraip, form.BtnEditFuka2, form.BtnCanFuka2, "Sisu"),
            New Panel(form.DgSeelingDB, form.BtnEditFuka3, form.BtnCanFuka3, "Sisu"),
            New Panel(form.DgWaxDB, form.BtnEditFuka4, form.BtnCanFuka4, "Sisu"),
            New Panel(form.DgBoothDB, form.BtnEditFuka5, form.BtnCanFuka5, "Sisu"),
            New Panel(form.DgM_2Tone, form.BtnEditFuka6, form.BtnCanFuka6, "sisu"),
            New Panel(form.DgNaibanPaintDB, form.BtnEditNai1, form.BtnCanNai1, "Jyouyou"),
            New Panel(form.DgTeiInpeiDB, form.BtnEditNai2, form.BtnCanNai2, "Sisu"),
            New Panel(form.DgSoridTone, form.BtnEditNai3, form.BtnCanNai3, "Sisu"),
            New Panel(form.DgPZairyohi, form.BtnEditNai4, form.BtnCanNai4, "Keisu"),
            New Panel(form.DgZairyo_warimasi, form.BtnEditNai5, form.BtnCanNai5, "Keisu"),
            New Panel(form.DgM_KihonSisu, form.BtnEditNai6, form.BtnCanNai6, "sisu")}
    End Function

    ''' <summary>Loads db/PartDB.sql again, as setup.sh does, so each test starts from its rows.</summary>
    Public Sub RestorePartDB()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "db", "PartDB.sql"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Using mysql As Process = Process.Start("mysql", "-e ""source " & Path.Combine(root, "db", "PartDB.sql") & """")
            mysql.WaitForExit()
            Assert.Equal(0, mysql.ExitCode)
        End Using
    End Sub

    ''' <summary>Runs SQL on PartDB with the values as parameters @p0, @p1, …</summary>
    Public Function Query(sql As String, ParamArray values() As Object) As DataTable
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("PartDBConnectionString").ConnectionString)
            Dim command As New MySqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim result As New DataTable()
            connection.Open()
            result.Load(command.ExecuteReader())
            Return result
        End Using
    End Function

    ''' <summary>The value that PartDB holds in the panel's number column, in the row with this key.</summary>
    Public Function Stored(panel As Panel, key As Object) As Object
        Return Query("SELECT `" & panel.Column & "` FROM `" & panel.Table & "` WHERE `" & panel.Key & "` = @p0", key).Rows(0)(0)
    End Function

    Public Function ShowForm1() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Sub SelectTab(form As Form1, index As Integer)
        form.Tab1.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Types a value into a cell and commits it to the cell, as Tab to the next cell does: the row
    ''' stays open.
    ''' </summary>
    Public Sub EditCell(panel As Panel, row As Integer, text As String)
        Dim grid As DataGridView = panel.Grid
        For Each column As DataGridViewColumn In grid.Columns
            If column.DataPropertyName = panel.Column Then
                grid.CurrentCell = grid.Rows(row).Cells(column.Index)
            End If
        Next
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a button; the message box that the click shows is closed, and its text returned
    ''' (Nothing when none showed).
    ''' </summary>
    Public Function ClickReadingMessage(button As Button) As String
        Dim message As String = Nothing
        Dim closer As New Timer() With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If TypeOf open IsNot Form1 Then
                        message = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Application.DoEvents()
        Return message
    End Function

    ''' <summary>Asserts that a panel's 更新 and Cancel are both enabled, or both disabled.</summary>
    Public Sub AssertPair(panel As Panel, enabled As Boolean)
        Assert.True(panel.Save.Enabled = enabled, panel.Table & " 更新")
        Assert.True(panel.Cancel.Enabled = enabled, panel.Table & " Cancel")
    End Sub

    ''' <summary>Asserts that a grid shows, row by row and cell by cell, what PartDB holds.</summary>
    Public Sub AssertShowsPartDB(panel As Panel)
        Dim rows As DataTable = Query("SELECT * FROM `" & panel.Table & "` ORDER BY `" & panel.Key & "`")
        Assert.Equal(rows.Rows.Count, panel.Grid.Rows.Count)
        For i As Integer = 0 To rows.Rows.Count - 1
            For Each column As DataGridViewColumn In panel.Grid.Columns
                Assert.Equal(rows.Rows(i)(column.DataPropertyName), panel.Grid.Rows(i).Cells(column.Index).Value)
            Next
        Next
    End Sub

End Module
