Imports System.Drawing.Imaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace AccServerManagerVX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column field is declared Friend WithEvents, so code anywhere in the same assembly can
    ''' reach it, and methods of this class can handle its events through a Handles clause. Each
    ''' field holds Nothing until a column object is assigned to it.
    ''' </summary>
    Friend WithEvents GapDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents BestSplitDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Fields such as PlatzDataGridViewTextBoxColumn and PlatzDataGridViewTextBoxColumn1 differ
    ''' only in their numeric suffix. A rename must keep every field name unique within the class,
    ''' or the partial class will not compile.
    ''' </summary>
    Friend WithEvents PlatzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TLastLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TBestLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TTotalTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TGapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FahrerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MissingMPitstopDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PlatzDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' KonsDataGridViewTextBoxColumn and RundenDataGridViewTextBoxColumn appear only once here and
    ''' have no numbered namesakes, unlike the race number and driver name columns around them.
    ''' </summary>
    Friend WithEvents KonsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RundenDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents FahrzeugDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Printing.PrintDocument resolves through the project-level import of System.Drawing, because
    ''' this file imports only System.Drawing.Imaging. Keep that import, or write
    ''' System.Drawing.Printing in full.
    ''' </summary>
    Friend WithEvents PrintDialog1 As PrintDialog
    ''' <summary>
    ''' PrintDocument draws nothing by itself. Each page is drawn in a PrintPage handler, which is
    ''' why this field is declared WithEvents.
    ''' </summary>
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    ''' <summary>
    ''' A PrintPreviewDialog draws only through the PrintDocument set as its Document property.
    ''' Preview pages therefore come from the same PrintPage drawing as printed pages, and anything
    ''' that handler skips is missing from both.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    ''' <summary>
    ''' Cmb_PictureSave is a Button despite its prefix. Its Click reaches code only through a
    ''' Handles clause on this field or through AddHandler.
    ''' </summary>
    Friend WithEvents Cmb_PictureSave As Button
    ''' <summary>
    ''' A SaveFileDialog writes no file. It only returns the chosen path in FileName after
    ''' ShowDialog returns DialogResult.OK, and the caller must save the image to that path itself.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    ''' <summary>
    ''' RaceNumber, the driver name fields, Reason, Penalty, PenaltyValue, ViolationInLap and
    ''' ClearedInLap appear here and again, with suffixes, from RaceNumberDataGridViewTextBoxColumn7
    ''' onward.
    ''' </summary>
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ReasonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ViolationInLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ClearedInLapDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyValueDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns in this second set are declared in a different order: PenaltyValue comes before
    ''' ViolationInLap. Declaration order does not decide where a column appears on screen. The
    ''' order in which columns are added to a grid and their DisplayIndex decide that.
    ''' </summary>
    Friend WithEvents RaceNumberDataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverKurzDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverFirstNameDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CurDriverLastNameDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ReasonDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PenaltyValueDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ViolationInLapDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ClearedInLapDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim is Private, so only this class can read or set the flag. It starts as
    ''' False until code assigns it.
    ''' </summary>
    Dim ChartCut As Boolean 'Datengrundlage für den Chart

End Class
End Namespace
