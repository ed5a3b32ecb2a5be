' Stand-in for AdvanceSoftware.VBReport8, an Excel-template report library that can't be had
' here: the members that frmPrint calls, doing the work with NPOI. Each page is a copy of a
' template sheet; Report.End writes the filled workbook, pages in order and template sheets left
' out. Preview rendering and printing are not rebuilt: ViewerControl shows the written document
' plainly and keeps the printer name it is given.
Namespace AdvanceSoftware.VBReport8
    Public Enum ReportFrame
        [Default]
    End Enum

    Public Class ReportDocument
        Public ReadOnly Property FilePath As String
        Public ReadOnly Property PageNames As List(Of String)

        Public Sub New(filePath As String, pageNames As List(Of String))
            Me.FilePath = filePath
            Me.PageNames = pageNames
        End Sub
    End Class

    Public Class CellReport
        Inherits Component

        Public Property TemporaryPath As String
        Public Property FileName As String
        Public ReadOnly Property Report As ReportControl
        Public ReadOnly Property Page As PageControl

        Friend ReportName As String
        Friend Workbook As IWorkbook
        Friend TemplateSheetCount As Integer
        Friend CurrentSheet As ISheet
        Friend Pages As New List(Of String)
        Private Document As ReportDocument

        Public Sub New(container As IContainer)
            container.Add(Me)
            Report = New ReportControl(Me)
            Page = New PageControl(Me)
        End Sub

        Public Function Cell(address As String) As CellValue
            Return New CellValue(CurrentSheet, New CellReference(address))
        End Function

        Public Function GetDocument(name As String) As ReportDocument
            Return Document
        End Function

        Friend Sub Write()
            For i As Integer = 1 To TemplateSheetCount
                Workbook.RemoveSheetAt(0)
            Next
            Workbook.SetActiveSheet(0)
            Workbook.SetSelectedTab(0)
            Dim strFolder As String = If(String.IsNullOrEmpty(TemporaryPath), Path.GetTempPath(), TemporaryPath)
            Dim strPath As String = Path.Combine(strFolder, ReportName & ".xls")
            Using fs As FileStream = File.Create(strPath)
                Workbook.Write(fs)
            End Using
            Document = New ReportDocument(strPath, New List(Of String)(Pages))
        End Sub
    End Class

    Public Class ReportControl
        Private ReadOnly Owner As CellReport

        Friend Sub New(owner As CellReport)
            Me.Owner = owner
        End Sub

        Public Sub Start(name As String)
            Owner.ReportName = name
            Owner.Pages.Clear()
        End Sub

        ''' <summary>Opens the template workbook named by FileName.</summary>
        Public Sub File()
            Using fs As FileStream = IO.File.OpenRead(Owner.FileName)
                Owner.Workbook = New HSSFWorkbook(fs)
            End Using
            Owner.TemplateSheetCount = Owner.Workbook.NumberOfSheets
        End Sub

        Public Sub [End]()
            Owner.Write()
        End Sub
    End Class

    Public Class PageControl
        Private ReadOnly Owner As CellReport

        Friend Sub New(owner As CellReport)
            Me.Owner = owner
        End Sub

        ''' <summary>Adds a copy of the template sheet as the next page; values go there.</summary>
        Public Sub Start(sheetName As String, pageName As String)
            Dim wb As IWorkbook = Owner.Workbook
            Dim copy As ISheet = wb.CloneSheet(wb.GetSheetIndex(sheetName))
            Dim strName As String = pageName
            Dim n As Integer = 2
            Do While wb.GetSheetIndex(strName) >= 0
                strName = pageName & " (" & n.ToString() & ")"
                n += 1
            Loop
            wb.SetSheetName(wb.GetSheetIndex(copy), strName)
            Owner.Pages.Add(strName)
            Owner.CurrentSheet = copy
        End Sub

        Public Sub [End]()
            Owner.CurrentSheet = Nothing
        End Sub
    End Class

    Public Class CellValue
        Private ReadOnly Sheet As ISheet
        Private ReadOnly Address As CellReference

        Friend Sub New(sheet As ISheet, address As CellReference)
            Me.Sheet = sheet
            Me.Address = address
        End Sub

        Public WriteOnly Property Value As Object
            Set(v As Object)
                Dim row As IRow = If(Sheet.GetRow(Address.Row), Sheet.CreateRow(Address.Row))
                Dim c As ICell = If(row.GetCell(Address.Col), row.CreateCell(Address.Col))
                c.SetCellValue(CStr(v))
            End Set
        End Property
    End Class

    Public Class ViewerControl
        Inherits UserControl

        Private ReadOnly lblFile As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Private ReadOnly lstPages As New ListBox With {.Dock = DockStyle.Fill}
        Private DocumentValue As ReportDocument

        Public Property ShowReportFrame As ReportFrame
        Public Property PrinterName As String

        Public Sub New()
            Controls.Add(lstPages)
            Controls.Add(lblFile)
        End Sub

        Public Sub Clear()
            Document = Nothing
        End Sub

        Public Sub SetPrinter(printerSelect As Boolean, printerName As String)
            Me.PrinterName = printerName
        End Sub

        Public Property Document As ReportDocument
            Get
                Return DocumentValue
            End Get
            Set(value As ReportDocument)
                DocumentValue = value
                lstPages.Items.Clear()
                lblFile.Text = ""
                If value Is Nothing Then Return
                lblFile.Text = value.FilePath
                For Each strPage As String In value.PageNames
                    lstPages.Items.Add(strPage)
                Next
            End Set
        End Property
    End Class
End Namespace
