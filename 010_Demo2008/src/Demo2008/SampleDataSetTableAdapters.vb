Option Strict Off
Option Explicit On

Imports System.ComponentModel

Namespace Demo2008.SampleDataSetTableAdapters

    '''<summary>
    '''Fills a table of SampleDataSet from the data file that ships with the program (SampleData.xml,
    '''beside the executable): the rows of the table of the same name.
    '''</summary>
    <DesignerCategory("code")> _
    Public MustInherit Class TableAdapter(Of TTable As Global.System.Data.DataTable)
        Inherits Component

        Public Const DataFileName As String = "SampleData.xml"

        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        '''<summary>Loads the file's rows of dataTable's table into dataTable; returns their count.</summary>
        Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
            Dim source As New SampleDataSet()
            source.ReadXml(DataFilePath(), Global.System.Data.XmlReadMode.IgnoreSchema)
            Dim rows As Global.System.Data.DataRowCollection = source.Tables(dataTable.TableName).Rows
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' Loading in one batch makes the bound views raise a single Reset when it ends.
            dataTable.BeginLoadData()
            Try
                For Each row As Global.System.Data.DataRow In rows
                    dataTable.LoadDataRow(row.ItemArray, True)
                Next
            Finally
                dataTable.EndLoadData()
            End Try
            Return rows.Count
        End Function

        Public Shared Function DataFilePath() As String
            Dim folder As String = Global.System.IO.Path.GetDirectoryName(GetType(SampleDataSet).Assembly.Location)
            Return Global.System.IO.Path.Combine(folder, DataFileName)
        End Function
    End Class

    Public Class CombinationsTableAdapter
        Inherits TableAdapter(Of SampleDataSet.CombinationsDataTable)
    End Class

    Public Class CompanyTableAdapter
        Inherits TableAdapter(Of SampleDataSet.CompanyDataTable)
    End Class

    Public Class CustomersTableAdapter
        Inherits TableAdapter(Of SampleDataSet.CustomersDataTable)
    End Class

    Public Class EmployeesTableAdapter
        Inherits TableAdapter(Of SampleDataSet.EmployeesDataTable)
    End Class

    Public Class MailsTableAdapter
        Inherits TableAdapter(Of SampleDataSet.MailsDataTable)
    End Class

    Public Class UserTableAdapter
        Inherits TableAdapter(Of SampleDataSet.UserDataTable)
    End Class

End Namespace
