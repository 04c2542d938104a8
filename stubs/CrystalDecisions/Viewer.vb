' Stand-in for SAP Crystal Reports runtime (renderer not rebuilt): CrystalDecisions.Windows.Forms.
' The viewer shows the report's data tables, one grid per table in tabs, instead of the rendered layout.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits Control

        Private ReadOnly _title As New Label()
        Private ReadOnly _tabs As New TabControl()
        Private _reportSource As Object

        Public Event Load As EventHandler

        Public Sub New()
            _title.Dock = DockStyle.Top
            _title.Height = 24
            _title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            _tabs.Dock = DockStyle.Fill
            Controls.Add(_tabs)
            Controls.Add(_title)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property BorderStyle As BorderStyle
        Public Property DisplayBackgroundEdge As Boolean = True
        Public Property DisplayStatusBar As Boolean = True
        Public Property DisplayToolbar As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                Dim old As ReportDocument = TryCast(_reportSource, ReportDocument)
                If old IsNot Nothing Then RemoveHandler old.DataChanged, AddressOf Report_DataChanged
                _reportSource = value
                Dim rd As ReportDocument = TryCast(value, ReportDocument)
                If rd IsNot Nothing Then AddHandler rd.DataChanged, AddressOf Report_DataChanged
                ShowReport()
            End Set
        End Property

        Public Sub RefreshReport()
            ShowReport()
        End Sub

        Private Sub Report_DataChanged(sender As Object, e As EventArgs)
            ShowReport()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RaiseEvent Load(Me, EventArgs.Empty)
        End Sub

        Private Sub ShowReport()
            _tabs.TabPages.Clear()
            Dim rd As ReportDocument = TryCast(_reportSource, ReportDocument)
            If rd Is Nothing Then
                _title.Text = ""
                Return
            End If
            _title.Text = rd.Title
            For Each t As DataTable In rd.Data.Tables
                Dim page As New TabPage(t.TableName & " (" & t.Rows.Count & ")")
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                AddHandler grid.DataError, Sub(s As Object, ev As DataGridViewDataErrorEventArgs) ev.ThrowException = False
                grid.DataSource = t
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
        End Sub
    End Class

End Namespace
