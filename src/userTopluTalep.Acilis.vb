' Part of a user control that holds its disposal, its constructor, a data-entry switch and fields
' shared by the rest of the class; the VeriGiris property is the one place that turns the editing
' toolbar buttons on or off together.
Imports DevExpress.Data
Imports DevExpress.XtraBars.ToolbarForm
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports ObredexCommon.Obredex

Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base control is disposed even if disposing the
        ' component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Control Designer

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This defaults to True. Because the field is public, assigning it directly skips the setter,
    ''' so the toolbar buttons keep their previous state.
    ''' </summary>
    Public _VeriGiris As Boolean = True
    Public Property VeriGiris As Boolean
        Get
            Return _VeriGiris
        End Get
        Set(ByVal value As Boolean)
            _VeriGiris = value
            ' Each of the six buttons takes both Enabled and Visibility from the same value: False
            ' disables and hides them (Never), and True enables and shows them (Always).
            btnSatirSil.Enabled = value
            btnSatirSil.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnSatirEkle.Enabled = value
            btnSatirEkle.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnDisardanAl.Enabled = value
            btnDisardanAl.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnYapistir.Enabled = value
            btnYapistir.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnYukari.Enabled = value
            btnYukari.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            btnAsagi.Enabled = value
            btnAsagi.Visibility = If(value, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        End Set
    End Property

    Private Msg As New Editors.Messages


    Dim Dt As New DataTable

    Dim Bekle As Boolean = False
    Dim YanBekle As Boolean = False

    Dim Con As New Convert

    Private lockedRowsSatinalma As New List(Of Integer)

End Class
