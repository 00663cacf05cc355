' Stands in for the ERP library's per-user layout keeper (ObredexCommon.Obredex.Editors.SaveRestore): grid/pivot layouts and splitter positions kept in files under the layout folder.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Namespace ObredexCommon.Obredex.Editors

    Public Class SaveRestore

        Private ReadOnly _Yol As String
        Private ReadOnly _KulKod As String

        Public Sub New(yol As String, kulKod As String)
            _Yol = If(yol, "")
            _KulKod = If(kulKod, "")
        End Sub

        ''' <summary>
        ''' Restores the saved layout of a grid view, a pivot grid (anything with SaveLayoutToXml /
        ''' RestoreLayoutFromXml) or a SplitContainerControl (its SplitterPosition), and saves it again
        ''' when its form closes. The file is LayoutPath + user + "_" + form + "_" + name (.xml / .txt).
        ''' </summary>
        Public Sub EventObject(nesne As Object, formAdi As String)
            If nesne Is Nothing Then Return
            Dim ad As String = If(TypeOf nesne Is BaseView, CType(nesne, BaseView).Name, If(TypeOf nesne Is Control, CType(nesne, Control).Name, ""))
            Dim dosya = _Yol & _KulKod & "_" & formAdi & "_" & ad
            Dim kontrol As Control = If(TypeOf nesne Is BaseView, CType(nesne, BaseView).GridControl, TryCast(nesne, Control))
            Dim bolucu = TryCast(nesne, SplitContainerControl)

            Dim kaydet As Action
            If bolucu IsNot Nothing Then
                dosya &= ".txt"
                Dim konum As Integer
                If System.IO.File.Exists(dosya) AndAlso Integer.TryParse(System.IO.File.ReadAllText(dosya).Trim, konum) Then bolucu.SplitterPosition = konum
                kaydet = Sub() System.IO.File.WriteAllText(dosya, bolucu.SplitterPosition.ToString)
            ElseIf nesne.GetType().GetMethod("SaveLayoutToXml", {GetType(String)}) IsNot Nothing Then
                dosya &= ".xml"
                Dim o As Object = nesne
                If System.IO.File.Exists(dosya) Then
                    Try
                        o.RestoreLayoutFromXml(dosya)
                    Catch ex As Exception
                        ' A layout file from another version of the screen is dropped.
                        System.IO.File.Delete(dosya)
                    End Try
                End If
                kaydet = Sub() o.SaveLayoutToXml(dosya)
            Else
                Return
            End If

            Dim kaydedici As Action = Sub()
                                          Try
                                              Dim klasor = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(dosya))
                                              If Not System.IO.Directory.Exists(klasor) Then System.IO.Directory.CreateDirectory(klasor)
                                              kaydet()
                                          Catch ex As Exception
                                              ' The layout is a convenience: a folder that cannot be written only loses it.
                                          End Try
                                      End Sub
            Dim form = kontrol?.FindForm()
            If form IsNot Nothing Then
                AddHandler form.FormClosing, Sub() kaydedici()
            ElseIf kontrol IsNot Nothing Then
                AddHandler kontrol.HandleDestroyed, Sub() kaydedici()
            End If
        End Sub

    End Class

End Namespace
