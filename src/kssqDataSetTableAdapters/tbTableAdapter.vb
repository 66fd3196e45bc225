Imports Mono.Data.Sqlite

Namespace kssqDataSetTableAdapters

    ''' <summary>
    ''' The core of the table adapter for tb: the connection to kssq.mdb beside kssq.exe (an SQLite file
    ''' standing in for the Access database), and the select, insert and update commands. The insert
    ''' command takes the 110 columns in order; the update command takes the 110 new values, Original_snid,
    ''' then an is-null flag and the original value of each other text column, as the Update overload fills them.
    ''' </summary>
    Partial Public Class tbTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As SqliteDataAdapter
        Private _connection As SqliteConnection
        Private _clearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New SqliteConnection("Data Source=" & _
                        Global.System.IO.Path.Combine(Application.StartupPath, "kssq.mdb"))
                End If
                Return Me._connection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Dim textColumns As String() = kssqDataSet.tbDataTable.TextColumns
            Dim allColumns As New List(Of String)(textColumns)
            allColumns.AddRange(kssqDataSet.tbDataTable.ImageColumns)
            Me._adapter = New SqliteDataAdapter()
            Me._adapter.SelectCommand = New SqliteCommand("SELECT * FROM tb ORDER BY snid", Me.Connection)

            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO tb (" & String.Join(", ", allColumns.ToArray()) & _
                ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", allColumns.Count).ToArray()) & ")", Me.Connection)
            Dim sets As New List(Of String)
            For Each name As String In allColumns
                sets.Add(name & " = ?")
                Me._adapter.InsertCommand.Parameters.Add(NewParameter(name, DataRowVersion.Current, False))
            Next

            Dim wheres As New List(Of String)
            wheres.Add("(snid = ?)")
            For i As Integer = 1 To textColumns.Length - 1
                wheres.Add("((? = 1 AND " & textColumns(i) & " IS NULL) OR (" & textColumns(i) & " = ?))")
            Next
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE tb SET " & String.Join(", ", sets.ToArray()) & _
                " WHERE (" & String.Join(" AND ", wheres.ToArray()) & ")", Me.Connection)
            For Each name As String In allColumns
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(name, DataRowVersion.Current, False))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(NewParameter("snid", DataRowVersion.Original, False))
            For i As Integer = 1 To textColumns.Length - 1
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(textColumns(i), DataRowVersion.Original, True))
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(textColumns(i), DataRowVersion.Original, False))
            Next
        End Sub

        Private Shared Function NewParameter(ByVal column As String, ByVal version As DataRowVersion, ByVal isNullFlag As Boolean) As SqliteParameter
            Dim parameter As New SqliteParameter()
            parameter.SourceColumn = column
            parameter.SourceVersion = version
            parameter.SourceColumnNullMapping = isNullFlag
            If isNullFlag Then
                parameter.DbType = DbType.Int32
            ElseIf Array.IndexOf(kssqDataSet.tbDataTable.ImageColumns, column) >= 0 Then
                parameter.DbType = DbType.Binary
            Else
                parameter.DbType = DbType.String
            End If
            Return parameter
        End Function

        ''' <summary>
        ''' Fills the table with every draw, ordered by snid, so row i of a bound grid is row i of the table.
        ''' </summary>
        Public Overridable Function FillBy2(ByVal dataTable As kssqDataSet.tbDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As kssqDataSet.tbDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

End Namespace
