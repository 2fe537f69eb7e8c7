' Stand-in for CarlosAg.ExcelXmlWriter (not served): a workbook of sheets, rows and cells that
' Save writes as a SpreadsheetML (Excel 2003 XML) file.

Namespace CarlosAg.ExcelXmlWriter
    ''' <summary>
    ''' Builds a workbook in memory, each sheet holding column widths and rows of cells, and Save
    ''' walks it once into a SpreadsheetML file in the ss namespace: per sheet, a Table with its
    ''' Column widths first, then its Rows, each Cell carrying its type name and text, with
    ''' MergeAcross written only when above zero.
    ''' </summary>
    Public Enum DataType
        [String]
        Number
    End Enum

    Public Class Workbook
        Public ReadOnly Property Worksheets As New WorksheetCollection

        Public Sub Save(ByVal path As String)
            Const Ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Using W As XmlWriter = XmlWriter.Create(path, New XmlWriterSettings With {.Indent = True})
                W.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                W.WriteStartElement("Workbook", Ss)
                W.WriteAttributeString("xmlns", "ss", Nothing, Ss)
                For Each Sheet As Worksheet In Worksheets
                    W.WriteStartElement("Worksheet", Ss)
                    W.WriteAttributeString("Name", Ss, Sheet.Name)
                    W.WriteStartElement("Table", Ss)
                    For Each Column As WorksheetColumn In Sheet.Table.Columns
                        W.WriteStartElement("Column", Ss)
                        W.WriteAttributeString("Width", Ss, Column.Width.ToString())
                        W.WriteEndElement()
                    Next
                    For Each Row As WorksheetRow In Sheet.Table.Rows
                        W.WriteStartElement("Row", Ss)
                        For Each Cell As WorksheetCell In Row.Cells
                            W.WriteStartElement("Cell", Ss)
                            If Cell.MergeAcross > 0 Then W.WriteAttributeString("MergeAcross", Ss, Cell.MergeAcross.ToString())
                            W.WriteStartElement("Data", Ss)
                            W.WriteAttributeString("Type", Ss, Cell.DataType.ToString())
                            W.WriteString(Cell.Data)
                            W.WriteEndElement()
                            W.WriteEndElement()
                        Next
                        W.WriteEndElement()
                    Next
                    W.WriteEndElement()
                    W.WriteEndElement()
                Next
                W.WriteEndElement()
            End Using
        End Sub
    End Class

    Public Class WorksheetCollection
        Inherits List(Of Worksheet)

        Public Overloads Function Add(ByVal name As String) As Worksheet
            Dim Sheet As New Worksheet With {.Name = name}
            Add(Sheet)
            Return Sheet
        End Function
    End Class

    Public Class Worksheet
        Public Property Name As String
        Public ReadOnly Property Table As New WorksheetTable
    End Class

    Public Class WorksheetTable
        Public ReadOnly Property Columns As New List(Of WorksheetColumn)
        Public ReadOnly Property Rows As New WorksheetRowCollection
    End Class

    Public Class WorksheetRowCollection
        Inherits List(Of WorksheetRow)

        Public Overloads Function Add() As WorksheetRow
            Dim Row As New WorksheetRow
            Add(Row)
            Return Row
        End Function
    End Class

    Public Class WorksheetRow
        Public ReadOnly Property Cells As New List(Of WorksheetCell)
    End Class

    Public Class WorksheetColumn
        Public Property Width As Integer
    End Class

    Public Class WorksheetCell
        Public Property Data As String
        Public Property DataType As DataType
        Public Property MergeAcross As Integer

        Public Sub New(ByVal text As String)
            Me.New(text, DataType.String)
        End Sub

        Public Sub New(ByVal text As String, ByVal type As DataType)
            Data = text
            DataType = type
        End Sub
    End Class
End Namespace
