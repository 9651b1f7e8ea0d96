' Builds a one-row card table in memory from values the caller puts in the form's fields, and
' shows it in a Crystal Reports viewer. The Load handler runs loadit, which defines the table's
' columns, fills a single row, and picks a report class by the colour code. It then binds that
' report to the viewer and clears most of the input fields. Callers must set the fields before the
' form loads, because loadit reads them only once.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Public Class frmProxy

#Region " Variables Declarations "
    ''' <summary>
    ''' Inputs set by the calling code before the form is shown; strColor chooses the report and the
    ''' others fill the row.
    ''' </summary>
    Friend strName, strText, strType, strCost, strColor, strPT As String
#End Region

    Private Sub frmProxy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadit()
    End Sub

#Region " LOAD IT "

    ''' <summary>
    ''' Builds the schema, the row and the report in one pass; the result is seen only through
    ''' rptViewer, since the function returns no value.
    ''' </summary>
    Private Function loadit()

        Dim objReportDocument1 As New ReportDocument
        Dim objDataColumn As DataColumn
        Dim objDataRow As DataRow
        Dim objDataSet1 As DataSet
        Dim objDataTable As DataTable

        'Create and fill your data table
        objDataTable = New DataTable("Cards")

        'Add Columns
        objDataColumn = New DataColumn

        ' ID is the only integer column and is read-only and unique, so it can act as the primary
        ' key set up further down.
        objDataColumn.DataType = System.Type.GetType("System.Int32")
        objDataColumn.ColumnName = "ID"
        objDataColumn.ReadOnly = True
        objDataColumn.Unique = True
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        ' Each of the remaining twelve columns is a writable, non-unique string, and every one
        ' follows this same pattern.
        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Name"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Edition"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Rarity"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Color"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Cost"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)


        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Type"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "PT"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)


        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "CardText"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Flavor"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "CardNumber"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Artist"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)

        objDataColumn = New DataColumn

        objDataColumn.DataType = System.Type.GetType("System.String")
        objDataColumn.ColumnName = "Mana"
        objDataColumn.ReadOnly = False
        objDataColumn.Unique = False
        objDataTable.Columns.Add(objDataColumn)


        'create primary key (array needed if key contains more than one column)
        Dim objPrimaryKeyColumns(0) As DataColumn
        ' A one-element array is enough here because the key is the single ID column.
        objPrimaryKeyColumns(0) = objDataTable.Columns("ID")
        objDataTable.PrimaryKey = objPrimaryKeyColumns

        objDataSet1 = New DataSet

        objDataSet1.Tables.Add(objDataTable)

        ' Only ID, Name, Cost, CardText, PT and Type get values; Edition, Rarity, Color, Flavor,
        ' CardNumber, Artist and Mana stay empty (DBNull) in this row.
        objDataRow = objDataTable.NewRow()
        objDataRow("ID") = 0
        objDataRow("Name") = Me.strName
        objDataRow("Cost") = Me.strCost
        objDataRow("CardText") = Me.strText
        objDataRow("PT") = Me.strPT
        objDataRow("Type") = Me.strType
        objDataTable.Rows.Add(objDataRow)


        ' The match ignores case, so "w" and "W" both pick Wproxy; the codes are W, U, R, G and B,
        ' plus GLD, ART and LND. Any other value, such as "X", matches no case, and
        ' objReportDocument1 stays the blank ReportDocument created at the top with no data source
        ' set.
        Select Case UCase(Me.strColor)
            Case "W"
                objReportDocument1 = New Wproxy
                ' Every branch feeds the same DataTable into the chosen report's first table, so
                ' each report class must read its fields from that one table.
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "U"
                objReportDocument1 = New Uproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "R"
                objReportDocument1 = New Rproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "G"
                objReportDocument1 = New Gproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "B"
                objReportDocument1 = New Bproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "GLD"
                objReportDocument1 = New Gldproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "ART"
                objReportDocument1 = New Aproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
            Case "LND"
                objReportDocument1 = New Lproxy
                objReportDocument1.Database.Tables(0).SetDataSource(objDataSet1.Tables(0))
        End Select

        ' Zoom(100) shows the report at full size once it is bound.
        rptViewer.ReportSource = objReportDocument1
        rptViewer.Zoom(100)

        ' Name, Type, Text, Cost and Color are reset so the next load needs new values from the
        ' caller; strPT is not reset here.
        Me.strName = Nothing
        Me.strType = Nothing
        Me.strText = Nothing
        Me.strCost = Nothing
        Me.strColor = Nothing

        ' Only this local reference is dropped; the viewer still holds the report through its
        ' ReportSource.
        objReportDocument1 = Nothing

    End Function

#End Region

End Class
