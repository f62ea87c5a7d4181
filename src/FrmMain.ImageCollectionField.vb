' Adds a DevExpress image collection field to the main form's partial class.
Imports System.Math
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' WithEvents lets form methods handle this collection's events through Handles clauses.
    ''' </summary>
    Private WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection

End Class
