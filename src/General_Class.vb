Imports System.Data.SqlClient

''' <summary>The program's database helpers, over the SQL Server that My.Settings.SERVER and DATATBASE name.</summary>
Public Module General_Class
    Private Con As SqlConnection

    ''' <summary>The open connection that the forms hand to their SqlDataAdapters.</summary>
    Public ReadOnly Property Con_Open() As SqlConnection
        Get
            ConOpen()
            Return Con
        End Get
    End Property

    Public Sub ConOpen()
        If Con Is Nothing Then Con = New SqlConnection("Data Source=" & My.Settings.SERVER & ";Initial Catalog=" & My.Settings.DATATBASE & ";User ID=sa")
        If Con.State <> ConnectionState.Open Then Con.Open()
    End Sub

    Public Sub ConClosed()
        If Con IsNot Nothing Then Con.Close()
    End Sub

    Public Function Get_Datatable(ByVal Sql As String) As DataTable
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter(Sql, Con_Open)
            DA.Fill(DT)
        End Using
        Return DT
    End Function

    ''' <summary>Runs one statement; False when the server refused it.</summary>
    Public Function Cmd_Execute(ByVal Sql As String) As Boolean
        Try
            Using CMD As New SqlCommand(Sql, Con_Open)
                CMD.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

    ''' <summary>The first cell of the query, Nothing when there is no row or it is NULL.</summary>
    Private Function SingleValue(ByVal Sql As String) As Object
        Using CMD As New SqlCommand(Sql, Con_Open)
            Dim V As Object = CMD.ExecuteScalar()
            If IsDBNull(V) Then Return Nothing
            Return V
        End Using
    End Function

    ''' <summary>The first cell as a number, 0 when empty; ShowError tells the user why a query failed.</summary>
    Public Function SingleInteger(ByVal Sql As String, ByVal ShowError As Boolean) As Integer
        Try
            Return Val(SingleValue(Sql))
        Catch ex As SqlException
            If ShowError Then MsgBox(ex.Message)
            Return 0
        End Try
    End Function

    Public Function SingleString(ByVal Sql As String) As String
        Return CStr(SingleValue(Sql) & "")
    End Function

    Public Function SingleDecimal(ByVal Sql As String) As Decimal
        Return CDec(Val(SingleValue(Sql)))
    End Function
End Module
