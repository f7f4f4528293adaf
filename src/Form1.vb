' A maintenance form for the tables in the typed dataset DsPartDB. Each table is shown in its own
' grid, bound through a binding source and loaded by its own table adapter. The four tables on the
' first tab are loaded at startup, and each tab's tables are reloaded whenever that tab is
' selected. Every table has an Edit/Cancel button pair, addressed by a numeric code through
' BtnEnt. A cell change enables the pair, and a successful save or any cancel disables it again.
' The codes are 1–4 for the first tab's grids, 11–16 for the second and 21–26 for the third.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets Enabled on one Edit/Cancel button pair, chosen by the numeric code i, to flg. Each code
    ''' is tied by hand to one grid's CellValueChanged handler and to its save and cancel handlers,
    ''' so a new grid needs a new Case here and the same code in all three places.
    ''' </summary>
    Private Sub BtnEnt(ByVal flg As Boolean, ByVal i As Short)
        ' Codes 5–10 and 17–20 match no Case and change nothing. For example, BtnEnt(True, 12)
        ' enables BtnEditFuka2 and BtnCanFuka2, and BtnEnt(False, 7) does nothing.
        Select Case i
            Case 1 'Control 1.ﾊﾞﾝﾊﾟｰ別調色　　　　　taBampaBetuchyousyoku

                BtnEdit1.Enabled = flg
                BtnCan1.Enabled = flg
            Case 2 'Control 2.ﾊﾞﾝﾊﾟｰ条件　          taBampaJyoukenDB

                BtnEdit2.Enabled = flg
                BtnCan2.Enabled = flg
            Case 3 'Control 3.単体作業　          taBampaTantaiDB

                BtnEdit3.Enabled = flg
                BtnCan3.Enabled = flg
            Case 4 'Control 4.ﾊﾞﾝﾊﾟｰ作業　          taBanpaDB

                BtnEdit4.Enabled = flg
                BtnCan4.Enabled = flg
            ' Codes 11–16 are the pairs for the six tables that the tab handler reloads when its
            ' index is 1.
            Case 11
                BtnEditFuka1.Enabled = flg
                BtnCanFuka1.Enabled = flg
            Case 12
                BtnEditFuka2.Enabled = flg
                BtnCanFuka2.Enabled = flg
            Case 13
                BtnEditFuka3.Enabled = flg
                BtnCanFuka3.Enabled = flg
            Case 14
                BtnEditFuka4.Enabled = flg
                BtnCanFuka4.Enabled = flg
            Case 15
                BtnEditFuka5.Enabled = flg
                BtnCanFuka5.Enabled = flg
            Case 16
                BtnEditFuka6.Enabled = flg
                BtnCanFuka6.Enabled = flg
            ' Codes 21–26 are the pairs for the six tables that the tab handler reloads when its
            ' index is 2.
            Case 21
                BtnEditNai1.Enabled = flg
                BtnCanNai1.Enabled = flg
            Case 22
                BtnEditNai2.Enabled = flg
                BtnCanNai2.Enabled = flg
            Case 23
                BtnEditNai3.Enabled = flg
                BtnCanNai3.Enabled = flg
            Case 24
                BtnEditNai4.Enabled = flg
                BtnCanNai4.Enabled = flg
            Case 25
                BtnEditNai5.Enabled = flg
                BtnCanNai5.Enabled = flg
            Case 26
                BtnEditNai6.Enabled = flg
                BtnCanNai6.Enabled = flg
        End Select

    End Sub
    ''' <summary>
    ''' Loads only the four tables shown on the first tab; the other tabs' tables stay empty until
    ''' their tab is selected.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Tab1 is hidden while the four Fill calls run, so it is not redrawn as each table fills,
        ' and it is shown and repainted once afterwards.
        Tab1.Visible = False
        taBanpaDB.Fill(DsPartDB.BanpaDB)
        taBampaTantaiDB.Fill(DsPartDB.BampaTantaiDB)
        taBampaJyoukenDB.Fill(DsPartDB.BampaJyoukenDB)
        taBampaBetuchyousyoku.Fill(DsPartDB.BampaBetuchyousyoku)
        Tab1.Visible = True
        Tab1.Refresh()

        Dim i As Short
        ' The loop runs after the fills, so every pair ends disabled whatever happened while
        ' loading. Only the 16 codes with a Case in BtnEnt have any effect; the others in 1–26
        ' pass through without effect.
        For i = 1 To 26
            BtnEnt(False, i)
        Next i
    End Sub

    ''' <summary>
    ''' Reloads from the database every table on the page just selected. The switch uses the
    ''' selected page's TabIndex property, not the tab's position, so each page's TabIndex must be
    ''' 0, 1 or 2 to match a Case; any other value reloads nothing.
    ''' </summary>
    Private Sub Tab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tab1.SelectedIndexChanged
        Dim indexNo As Short = 0
        Try
            'タブのIndexを保存
            indexNo = Tab1.SelectedTab.TabIndex

            ' The wait cursor is set before the fills; any exception still reaches the reset after
            ' End Try.
            Me.Cursor = Cursors.WaitCursor

            Select Case indexNo
                Case 0 'セットアップ,ﾊﾞﾝﾊﾟｰ別調色,ﾊﾞﾝﾊﾟｰ条件,単体作業,ﾊﾞﾝﾊﾟｰ作業

                    ' As at load, the page is hidden while its tables fill and repainted once
                    ' afterwards.
                    Me.TabP1.Visible = False
                    taBanpaDB.Fill(DsPartDB.BanpaDB)
                    taBampaTantaiDB.Fill(DsPartDB.BampaTantaiDB)
                    taBampaJyoukenDB.Fill(DsPartDB.BampaJyoukenDB)
                    taBampaBetuchyousyoku.Fill(DsPartDB.BampaBetuchyousyoku)
                    Me.TabP1.Visible = True
                    Me.TabP1.Refresh()

                ' Fills the six tables whose Edit/Cancel codes are 11–16.
                Case 1

                    Me.TabP2.Visible = False
                    TaBoothDB.Fill(DsPartDB.BoothDB)
                    TaWaxDB.Fill(DsPartDB.WaxDB)
                    TaSeelingDB.Fill(DsPartDB.SeelingDB)
                    TaSutoraip.Fill(DsPartDB.Sutoraip)
                    TaSasyuDB.Fill(DsPartDB.SasyuDB)
                    TaM_2Tone.Fill(DsPartDB.M_2Tone)
                    Me.TabP2.Visible = True
                    Me.TabP2.Refresh()
                ' Fills the six tables whose Edit/Cancel codes are 21–26.
                Case 2

                    Me.TabP3.Visible = False
                    TaPZairyohi.Fill(DsPartDB.PZairyohi)
                    TaZairyo_warimasi.Fill(DsPartDB.Zairyo_warimasi)
                    TaSoridTone.Fill(DsPartDB.SoridTone)
                    TaTeiInpeiDB.Fill(DsPartDB.TeiInpeiDB)
                    TaM_KihonSisu.Fill(DsPartDB.M_KihonSisu)
                    TaNaibanPaintDB.Fill(DsPartDB.NaibanPaintDB)
                    Me.TabP3.Visible = True
                    Me.TabP3.Refresh()
            End Select
        Catch ex As Exception
            ' A failing Fill stops the remaining fills in that Case, and its message is shown with
            ' the selected tab's text as the caption.
            MessageBox.Show(ex.Message, Tab1.SelectedTab.Text)
        End Try
        ' Outside the Try, so the wait cursor is cleared even when a Fill throws.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Save for code 1. It writes the pending edits of the BampaBetuchyousyoku table back through
    ''' its table adapter, and on success it disables the pair until the next cell change.
    ''' </summary>
    Private Sub BtnEdit1_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit1.Click

        Try
            '画面を更新
            ' EndEdit commits the row still open in the binding source to the DataTable before
            ' Update runs. Update sends only rows already in the table, so without this step the
            ' last edit would not be saved.
            bsBampaBetuchyousyoku.EndEdit()
            ' GetChanges returns Nothing when the table has no added, modified or deleted rows.
            ' This call then throws, and control goes to the Catch below instead of to Update.
            DsPartDB.BampaBetuchyousyoku.GetChanges.ToString()
            ' The table adapter sends each added, changed or deleted row to the database and, on
            ' success, accepts the changes, so the rows count as unchanged afterwards.
            taBampaBetuchyousyoku.Update(Me.DsPartDB.BampaBetuchyousyoku)
            MessageBox.Show("更新しました。", "ﾊﾞﾝﾊﾟｰ別調色")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ﾊﾞﾝﾊﾟｰ別調色")
            ' On any failure the error is shown and the pair is left enabled, so the user can
            ' still retry the save or cancel.
            Exit Sub
        End Try
        ' Reached only after Update and the confirmation box succeed, so the buttons are disabled
        ' only once the data is stored.
        BtnEnt(False, 1)

    End Sub

    ''' <summary>
    ''' Cancel for code 1. It drops the grid's open cell edit, then reloads the table from the
    ''' database so the grid shows the stored values again.
    ''' </summary>
    Private Sub BtnCan1_Click(sender As System.Object, e As System.EventArgs) Handles BtnCan1.Click

        Try
            ' The grid's cell edit is cancelled before the reload, so a half-typed value is not
            ' committed into the table by the Fill that follows.
            dgBampaBetuchyousyoku.CancelEdit()
            taBampaBetuchyousyoku.Fill(DsPartDB.BampaBetuchyousyoku)

        Catch ex As Exception
        End Try
        ' This runs whether or not the reload worked, so the pair is always disabled after a
        ' cancel.
        BtnEnt(False, 1)

    End Sub

    ''' <summary>
    ''' Save for code 2, the BampaJyoukenDB table. It follows the same EndEdit, GetChanges, Update
    ''' order as code 1, with the same outcome on failure.
    ''' </summary>
    Private Sub BtnEdit2_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit2.Click

        Try
            '画面を更新
            bsBampaJyoukenDB.EndEdit()
            DsPartDB.BampaJyoukenDB.GetChanges.ToString()
            taBampaJyoukenDB.Update(Me.DsPartDB.BampaJyoukenDB)
            MessageBox.Show("更新しました。", "ﾊﾞﾝﾊﾟｰ条件")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ﾊﾞﾝﾊﾟｰ条件")
            Exit Sub
        End Try
        BtnEnt(False, 2)
    End Sub

    ''' <summary>
    ''' Cancel for code 2, with the same cancel-then-reload order and silent error handling as code
    ''' 1.
    ''' </summary>
    Private Sub BtnCan2_Click(sender As System.Object, e As System.EventArgs) Handles BtnCan2.Click

        Try
            dgBampaJyoukenDB.CancelEdit()
            taBampaJyoukenDB.Fill(DsPartDB.BampaJyoukenDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 2)
    End Sub

    ''' <summary>
    ''' Save for code 3, the BampaTantaiDB table, with the same steps as code 1.
    ''' </summary>
    Private Sub BtnEdit3_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit3.Click
        Try
            '画面を更新
            bsBampaTantaiDB.EndEdit()
            DsPartDB.BampaTantaiDB.GetChanges.ToString()
            taBampaTantaiDB.Update(Me.DsPartDB.BampaTantaiDB)
            MessageBox.Show("更新しました。", "単体作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "単体作業")
            Exit Sub
        End Try
        BtnEnt(False, 3)
    End Sub

    ''' <summary>
    ''' Cancel for code 3, which reloads BampaTantaiDB and always disables the pair.
    ''' </summary>
    Private Sub BtnCan3_Click(sender As System.Object, e As System.EventArgs) Handles BtnCan3.Click
        Try
            dgBampaTantaiDB.CancelEdit()
            taBampaTantaiDB.Fill(DsPartDB.BampaTantaiDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 3)
    End Sub

    ''' <summary>
    ''' Save for code 4. It uses the same EndEdit-then-Update order as code 1.
    ''' </summary>
    Private Sub BtnEdit4_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit4.Click

        Try
            '画面を更新
            bsBanpaDB.EndEdit()
            DsPartDB.BanpaDB.GetChanges.ToString()
            taBanpaDB.Update(Me.DsPartDB.BanpaDB)
            MessageBox.Show("更新しました。", "ﾊﾞﾝﾊﾟｰ作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ﾊﾞﾝﾊﾟｰ作業")
            Exit Sub
        End Try
        BtnEnt(False, 4)

    End Sub

    ''' <summary>
    ''' Cancel for code 4, which reloads BanpaDB and always disables the pair.
    ''' </summary>
    Private Sub BtnCan4_Click(sender As System.Object, e As System.EventArgs) Handles BtnCan4.Click
        Try
            dgBanpaDB.CancelEdit()
            taBanpaDB.Fill(DsPartDB.BanpaDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 4)

    End Sub

    ''' <summary>
    ''' Enables the pair for code 1 whenever a cell value in this grid is committed. This is the
    ''' only path that turns a pair on, so a change made without editing a cell does not enable
    ''' saving.
    ''' </summary>
    Private Sub dgBampaBetuchyousyoku_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgBampaBetuchyousyoku.CellValueChanged
        BtnEnt(True, 1)
    End Sub

    ''' <summary>
    ''' Same as above for code 2.
    ''' </summary>
    Private Sub dgBampaJyoukenDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgBampaJyoukenDB.CellValueChanged
        BtnEnt(True, 2)
    End Sub

    Private Sub dgBampaTantaiDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgBampaTantaiDB.CellValueChanged
        BtnEnt(True, 3)
    End Sub

    Private Sub dgBanpaDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgBanpaDB.CellValueChanged
        BtnEnt(True, 4)
    End Sub

    ''' <summary>
    ''' Closes this form and then asks the application to end its message loops, so closing here
    ''' ends the program rather than only this window.
    ''' </summary>
    Private Sub BtnExtT1_Click(sender As System.Object, e As System.EventArgs) Handles BtnExtT1.Click
        Me.Close()
        System.Windows.Forms.Application.Exit()

    End Sub

    ''' <summary>
    ''' Save for code 11, the SasyuDB table on the second tab. The order is the same as the first
    ''' tab's saves: commit the binding source, then send the changes through the adapter.
    ''' </summary>
    Private Sub BtnEditFuka1_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka1.Click

        Try
            '画面を更新
            BsSasyuDB.EndEdit()
            DsPartDB.SasyuDB.GetChanges.ToString()
            TaSasyuDB.Update(Me.DsPartDB.SasyuDB)
            MessageBox.Show("更新しました。", "ﾄﾞｱｻｯｼｭ作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ﾄﾞｱｻｯｼｭ作業")
            Exit Sub
        End Try
        BtnEnt(False, 11)
    End Sub

    ''' <summary>
    ''' Save for code 12, the Sutoraip table.
    ''' </summary>
    Private Sub BtnEditFuka2_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka2.Click

        Try
            '画面を更新
            BsSutoraip.EndEdit()
            DsPartDB.Sutoraip.GetChanges.ToString()
            TaSutoraip.Update(Me.DsPartDB.Sutoraip)
            MessageBox.Show("更新しました。", "ｽﾄﾗｲﾌﾟ作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ｽﾄﾗｲﾌﾟ作業")
            Exit Sub
        End Try
        BtnEnt(False, 12)
    End Sub

    ''' <summary>
    ''' Save for code 13, the SeelingDB table.
    ''' </summary>
    Private Sub BtnEditFuka3_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka3.Click

        Try
            '画面を更新
            BsSeelingDB.EndEdit()
            DsPartDB.SeelingDB.GetChanges.ToString()
            TaSeelingDB.Update(Me.DsPartDB.SeelingDB)
            MessageBox.Show("更新しました。", "ｼｰﾘﾝｸﾞ作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ｼｰﾘﾝｸﾞ作業")
            Exit Sub
        End Try
        BtnEnt(False, 13)
    End Sub

    ''' <summary>
    ''' Save for code 14, the WaxDB table.
    ''' </summary>
    Private Sub BtnEditFuka4_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka4.Click

        Try
            '画面を更新
            BsWaxDB.EndEdit()
            DsPartDB.WaxDB.GetChanges.ToString()
            TaWaxDB.Update(Me.DsPartDB.WaxDB)
            MessageBox.Show("更新しました。", "防錆ﾜｯｸｽ作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "防錆ﾜｯｸｽ作業")
            Exit Sub
        End Try
        BtnEnt(False, 14)
    End Sub

    ''' <summary>
    ''' Save for code 15, the BoothDB table.
    ''' </summary>
    Private Sub BtnEditFuka5_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka5.Click

        Try
            '画面を更新
            BsBoothDB.EndEdit()
            DsPartDB.BoothDB.GetChanges.ToString()
            TaBoothDB.Update(Me.DsPartDB.BoothDB)
            MessageBox.Show("更新しました。", "ﾌﾞｰｽ加算")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ﾌﾞｰｽ加算")
            Exit Sub
        End Try
        BtnEnt(False, 15)
    End Sub

    ''' <summary>
    ''' Save for code 16, the M_2Tone table.
    ''' </summary>
    Private Sub BtnEditFuka6_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditFuka6.Click

        Try
            '画面を更新
            BsM_2Tone.EndEdit()
            DsPartDB.M_2Tone.GetChanges.ToString()
            TaM_2Tone.Update(Me.DsPartDB.M_2Tone)
            MessageBox.Show("更新しました。", "2ﾄｰﾝ加算")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "2ﾄｰﾝ加算")
            Exit Sub
        End Try
        BtnEnt(False, 16)
    End Sub

    ''' <summary>
    ''' Cancel for code 11. It drops the grid edit, reloads SasyuDB from the database and disables
    ''' the pair even if the reload failed.
    ''' </summary>
    Private Sub BtnCanFuka1_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka1.Click
        Try
            DgSasyuDB.CancelEdit()
            TaSasyuDB.Fill(DsPartDB.SasyuDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 11)
    End Sub

    ''' <summary>
    ''' Cancel for code 12, with the same steps for Sutoraip.
    ''' </summary>
    Private Sub BtnCanFuka2_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka2.Click
        Try
            DgSutoraip.CancelEdit()
            TaSutoraip.Fill(DsPartDB.Sutoraip)

        Catch ex As Exception
        End Try
        BtnEnt(False, 12)
    End Sub

    ''' <summary>
    ''' Cancel for code 13, with the same steps for SeelingDB.
    ''' </summary>
    Private Sub BtnCanFuka3_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka3.Click
        Try
            DgSeelingDB.CancelEdit()
            TaSeelingDB.Fill(DsPartDB.SeelingDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 13)
    End Sub

    ''' <summary>
    ''' Cancel for code 14, with the same steps for WaxDB.
    ''' </summary>
    Private Sub BtnCanFuka4_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka4.Click
        Try
            DgWaxDB.CancelEdit()
            TaWaxDB.Fill(DsPartDB.WaxDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 14)
    End Sub

    ''' <summary>
    ''' Cancel for code 15, with the same steps for BoothDB.
    ''' </summary>
    Private Sub BtnCanFuka5_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka5.Click
        Try
            DgBoothDB.CancelEdit()
            TaBoothDB.Fill(DsPartDB.BoothDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 15)
    End Sub

    ''' <summary>
    ''' Cancel for code 16, with the same steps for M_2Tone.
    ''' </summary>
    Private Sub BtnCanFuka6_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanFuka6.Click
        Try
            DgM_2Tone.CancelEdit()
            TaM_2Tone.Fill(DsPartDB.M_2Tone)

        Catch ex As Exception
        End Try
        BtnEnt(False, 16)
    End Sub

    ''' <summary>
    ''' The next six handlers enable codes 11–16, one per grid on the second tab; each code must
    ''' match the one used by that grid's save and cancel handlers.
    ''' </summary>
    Private Sub DgSasyuDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgSasyuDB.CellValueChanged
        BtnEnt(True, 11)
    End Sub

    Private Sub DgSutoraip_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgSutoraip.CellValueChanged
        BtnEnt(True, 12)
    End Sub

    Private Sub DgSeelingDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgSeelingDB.CellValueChanged
        BtnEnt(True, 13)
    End Sub

    Private Sub DgWaxDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgWaxDB.CellValueChanged
        BtnEnt(True, 14)
    End Sub

    Private Sub DgBoothDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgBoothDB.CellValueChanged
        BtnEnt(True, 15)
    End Sub

    Private Sub DgM_2Tone_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgM_2Tone.CellValueChanged
        BtnEnt(True, 16)
    End Sub

    ''' <summary>
    ''' Second tab's exit button; it behaves the same as the first tab's.
    ''' </summary>
    Private Sub BtnExtT2_Click(sender As System.Object, e As System.EventArgs) Handles BtnExtT2.Click
        Me.Close()
        System.Windows.Forms.Application.Exit()
    End Sub


    ''' <summary>
    ''' Save for code 21, the NaibanPaintDB table on the third tab. It uses the same EndEdit,
    ''' GetChanges, Update order, and disables the pair only after success.
    ''' </summary>
    Private Sub BtnEditNai1_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai1.Click

        Try
            '画面を更新
            BsNaibanPaintDB.EndEdit()
            DsPartDB.NaibanPaintDB.GetChanges.ToString()
            TaNaibanPaintDB.Update(Me.DsPartDB.NaibanPaintDB)
            MessageBox.Show("更新しました。", "内板塗装作業")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "内板塗装作業")
            Exit Sub
        End Try
        BtnEnt(False, 21)
    End Sub

    ''' <summary>
    ''' Save for code 22, the TeiInpeiDB table.
    ''' </summary>
    Private Sub BtnEditNai2_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai2.Click

        Try
            '画面を更新
            BsTeiInpeiDB.EndEdit()
            DsPartDB.TeiInpeiDB.GetChanges.ToString()
            TaTeiInpeiDB.Update(Me.DsPartDB.TeiInpeiDB)
            MessageBox.Show("更新しました。", "低隠蔽塗装割増")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "低隠蔽塗装割増")
            Exit Sub
        End Try
        BtnEnt(False, 22)
    End Sub

    ''' <summary>
    ''' Save for code 23, the SoridTone table.
    ''' </summary>
    Private Sub BtnEditNai3_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai3.Click

        Try
            '画面を更新
            BsSoridTone.EndEdit()
            DsPartDB.SoridTone.GetChanges.ToString()
            TaSoridTone.Update(Me.DsPartDB.SoridTone)
            MessageBox.Show("更新しました。", "2コートソリッド割増")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "2コートソリッド割増")
            Exit Sub
        End Try
        BtnEnt(False, 23)
    End Sub

    ''' <summary>
    ''' Save for code 24, the PZairyohi table.
    ''' </summary>
    Private Sub BtnEditNai4_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai4.Click

        Try
            '画面を更新
            BsPZairyohi.EndEdit()
            DsPartDB.PZairyohi.GetChanges.ToString()
            TaPZairyohi.Update(Me.DsPartDB.PZairyohi)
            MessageBox.Show("更新しました。", "塗装材料費")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "塗装材料費")
            Exit Sub
        End Try
        BtnEnt(False, 24)
    End Sub

    ''' <summary>
    ''' Save for code 25, the Zairyo_warimasi table.
    ''' </summary>
    Private Sub BtnEditNai5_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai5.Click

        Try
            '画面を更新
            BsZairyo_warimasi.EndEdit()
            DsPartDB.Zairyo_warimasi.GetChanges.ToString()
            TaZairyo_warimasi.Update(Me.DsPartDB.Zairyo_warimasi)
            MessageBox.Show("更新しました。", "塗装材料費割増")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "塗装材料費割増")
            Exit Sub
        End Try
        BtnEnt(False, 25)
    End Sub

    ''' <summary>
    ''' Save for code 26, the M_KihonSisu table.
    ''' </summary>
    Private Sub BtnEditNai6_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditNai6.Click

        Try
            '画面を更新
            BsM_KihonSisu.EndEdit()
            DsPartDB.M_KihonSisu.GetChanges.ToString()
            TaM_KihonSisu.Update(Me.DsPartDB.M_KihonSisu)
            MessageBox.Show("更新しました。", "基礎加算")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "基礎加算")
            Exit Sub
        End Try
        BtnEnt(False, 26)
    End Sub

    ''' <summary>
    ''' Cancel for code 21. It drops the grid edit, reloads NaibanPaintDB and always disables the
    ''' pair.
    ''' </summary>
    Private Sub BtnCanNai1_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai1.Click
        Try
            DgNaibanPaintDB.CancelEdit()
            TaNaibanPaintDB.Fill(DsPartDB.NaibanPaintDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 21)
    End Sub

    ''' <summary>
    ''' Cancel for code 22, with the same steps for TeiInpeiDB.
    ''' </summary>
    Private Sub BtnCanNai2_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai2.Click
        Try
            DgTeiInpeiDB.CancelEdit()
            TaTeiInpeiDB.Fill(DsPartDB.TeiInpeiDB)

        Catch ex As Exception
        End Try
        BtnEnt(False, 22)
    End Sub

    ''' <summary>
    ''' Cancel for code 23, with the same steps for SoridTone.
    ''' </summary>
    Private Sub BtnCanNai3_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai3.Click
        Try
            DgSoridTone.CancelEdit()
            TaSoridTone.Fill(DsPartDB.SoridTone)

        Catch ex As Exception
        End Try
        BtnEnt(False, 23)
    End Sub

    ''' <summary>
    ''' Cancel for code 24, with the same steps for PZairyohi.
    ''' </summary>
    Private Sub BtnCanNai4_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai4.Click
        Try
            DgPZairyohi.CancelEdit()
            TaPZairyohi.Fill(DsPartDB.PZairyohi)

        Catch ex As Exception
        End Try
        BtnEnt(False, 24)
    End Sub

    ''' <summary>
    ''' Cancel for code 25, with the same steps for Zairyo_warimasi.
    ''' </summary>
    Private Sub BtnCanNai5_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai5.Click
        Try
            DgZairyo_warimasi.CancelEdit()
            TaZairyo_warimasi.Fill(DsPartDB.Zairyo_warimasi)

        Catch ex As Exception
        End Try
        BtnEnt(False, 25)
    End Sub

    ''' <summary>
    ''' Cancel for code 26, with the same steps for M_KihonSisu.
    ''' </summary>
    Private Sub BtnCanNai6_Click(sender As System.Object, e As System.EventArgs) Handles BtnCanNai6.Click
        Try
            DgM_KihonSisu.CancelEdit()
            TaM_KihonSisu.Fill(DsPartDB.M_KihonSisu)

        Catch ex As Exception
        End Try
        BtnEnt(False, 26)
    End Sub

    ''' <summary>
    ''' The next six handlers enable codes 21–26, one per grid on the third tab.
    ''' </summary>
    Private Sub DgNaibanPaintDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgNaibanPaintDB.CellValueChanged
        BtnEnt(True, 21)
    End Sub

    Private Sub DgTeiInpeiDB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgTeiInpeiDB.CellValueChanged
        BtnEnt(True, 22)
    End Sub

    Private Sub DgSoridTone_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgSoridTone.CellValueChanged
        BtnEnt(True, 23)
    End Sub

    Private Sub DgPZairyohi_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgPZairyohi.CellValueChanged
        BtnEnt(True, 24)
    End Sub

    Private Sub DgZairyo_warimasi_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgZairyo_warimasi.CellValueChanged
        BtnEnt(True, 25)
    End Sub

    Private Sub DgM_KihonSisu_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DgM_KihonSisu.CellValueChanged
        BtnEnt(True, 26)
    End Sub

    ''' <summary>
    ''' Third tab's exit button; it behaves the same as the other two.
    ''' </summary>
    Private Sub BtnExtT3_Click(sender As System.Object, e As System.EventArgs) Handles BtnExtT3.Click
        Me.Close()
        System.Windows.Forms.Application.Exit()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container is disposed only on an explicit Dispose call, not from
            ' finalization, and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class is disposed in Finally, so the form's own cleanup runs even if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
