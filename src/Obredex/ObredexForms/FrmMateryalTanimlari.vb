' Stands in for the ERP library's material (alloy) definitions (ObredexForms.FrmMateryalTanimlari): the shared alloys table (id, alloy, density) listed, added to, changed and deleted.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexForms

    ''' <summary>
    ''' Shows the master database's alloys table in a grid and, when editing is allowed, writes the
    ''' grid's changes back. Listele loads _Tablo and binds it, and grid edits mark its rows as
    ''' added, changed or deleted. Kaydet walks those row states to run DELETE, INSERT or UPDATE in
    ''' one transaction, then reloads so new ids appear and the row states start clean. Kaydet
    ''' relies on Listele having loaded _Tablo, as the constructor does.
    ''' </summary>
    Public Class FrmMateryalTanimlari
        Inherits XtraForm

        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()
        ''' <summary>
        ''' The bound table; its row states record what the grid added, changed or removed since the
        ''' last load.
        ''' </summary>
        Private _Tablo As DataTable

        ''' <param name="duzenle">True lets the rows be changed; False only lists them.</param>
        Public Sub New(duzenle As Boolean)
            Text = "Materyal Tanımları"
            Size = New Size(520, 460)
            StartPosition = FormStartPosition.CenterParent
            GridControl1.MainView = GridView1
            ' When editing is off, the grid is read-only and the three edit buttons are hidden.
            GridView1.OptionsBehavior.Editable = duzenle
            GridView1.Columns.AddVisible("alloy", "Materyal")
            GridView1.Columns.AddVisible("density", "Yoğunluk")
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnKaydet As New SimpleButton With {.Text = "Kaydet", .Visible = duzenle}
            Dim btnSil As New SimpleButton With {.Text = "Sil", .Visible = duzenle}
            Dim btnYeni As New SimpleButton With {.Text = "Yeni", .Visible = duzenle}
            AddHandler btnYeni.Click, Sub() GridView1.AddNewRow()
            ' A negative handle is not a data row, so only a focused data row is deleted.
            AddHandler btnSil.Click, Sub() If GridView1.FocusedRowHandle >= 0 Then GridView1.DeleteRow(GridView1.FocusedRowHandle)
            AddHandler btnKaydet.Click, Sub()
                                            Try
                                                Kaydet()
                                                ' The dialog closes with OK only after a successful
                                                ' save. On an error the message is shown and the
                                                ' form stays open.
                                                DialogResult = DialogResult.OK
                                            Catch ex As Exception
                                                Msg.Hata(ex)
                                            End Try
                                        End Sub
            alt.Controls.AddRange({btnKapat, btnKaydet, btnSil, btnYeni})
            Controls.Add(GridControl1)
            Controls.Add(alt)
            CancelButton = btnKapat
            Listele()
        End Sub

        Public Sub Listele()
            _Tablo = Veri.Tablo("SELECT id, alloy, density FROM " & Veri.Master("alloys") & " ORDER BY alloy")
            GridControl1.DataSource = _Tablo
        End Sub

        ''' <summary>Writes the added, changed and deleted rows in one transaction (rows with no name are skipped).</summary>
        Public Sub Kaydet()
            ' Commits the cell still being edited into _Tablo so Kaydet sees it.
            GridView1.CloseEditor()
            Dim tablo = Veri.Master("alloys")
            Using cn = Veri.Baglanti()
                cn.Open()
                ' The changes are all or nothing: an exception before Commit leaves the
                ' transaction uncommitted, and disposing it rolls the work back.
                Using tr = cn.BeginTransaction()
                    For Each r As DataRow In _Tablo.Rows
                        Dim cmd As New SqlCommand With {.Connection = cn, .Transaction = tr}
                        Select Case r.RowState
                            Case DataRowState.Deleted
                                ' A deleted row's values can only be read from its Original
                                ' version. A row with no original id never reached the database,
                                ' so there is nothing to delete.
                                If r("id", DataRowVersion.Original) Is DBNull.Value Then Continue For
                                cmd.CommandText = "DELETE FROM " & tablo & " WHERE id=@id"
                                cmd.Parameters.AddWithValue("@id", r("id", DataRowVersion.Original))
                            Case DataRowState.Added, DataRowState.Modified
                                ' A row without a name is not written, and it disappears at the
                                ' reload after saving.
                                If r("alloy").ToString.Trim = "" Then Continue For
                                cmd.Parameters.AddWithValue("@alloy", r("alloy").ToString.Trim)
                                ' An empty density is saved as 0.
                                cmd.Parameters.AddWithValue("@density", If(r("density") Is DBNull.Value, 0D, CDec(r("density"))))
                                ' A changed row that still has no id is inserted rather than
                                ' updated.
                                If r.RowState = DataRowState.Added OrElse r("id") Is DBNull.Value Then
                                    cmd.CommandText = "INSERT INTO " & tablo & " (alloy, density) VALUES (@alloy, @density)"
                                Else
                                    cmd.CommandText = "UPDATE " & tablo & " SET alloy=@alloy, density=@density WHERE id=@id"
                                    cmd.Parameters.AddWithValue("@id", r("id"))
                                End If
                            Case Else
                                ' Unchanged rows need no command.
                                Continue For
                        End Select
                        cmd.ExecuteNonQuery()
                    Next
                    tr.Commit()
                End Using
            End Using
            ' Reloading after the commit gives inserted rows their database ids and clears the row
            ' states.
            Listele()
        End Sub

    End Class

End Namespace
