' Declares private fields: a Vfunction helper, three strings and a Date. There are no public
' members.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Utils
Imports System
Imports System.Data.Odbc
Imports DevExpress.Office.Utils
Imports talteNia.DLL_Miridor
Imports talteNia.DLL_Miridor.Servey

Class VGetUser
    ''' <summary>
    ''' Declared without New, so this stays Nothing until something assigns it.
    ''' </summary>
    Dim v As Vfunction
    Private Quser As String
    Private QuserDateTime As String
    Private Qdate As Date
    Private Qtime As String


End Class
