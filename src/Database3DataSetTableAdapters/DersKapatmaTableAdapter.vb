' Reads, inserts and updates the teachers' weekly availability rows in a SQL Server Compact table.
' As in the student adapter, the adapter, connection and command array are built lazily, and all
' commands share the connection that Connection creates. The command array has two entries: index
' 0 is a positional UPDATE of all 140 slots for one teacher code, and index 1 is the SELECT that
' Fill uses. Insert passes the key first, while KapatmaGuncelle passes the 140 flags first and the
' teacher code last.
Namespace Database3DataSetTableAdapters
    
    '''<summary>
    '''Each teacher's weekly availability (Database3): the teacher code and 140 slots, "a" free, "k" closed.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class DersKapatmaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the table mapping and the INSERT command; Fill assigns its SelectCommand each
        ''' time.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' When True (the constructor's default), Fill clears the table before loading, so repeated
        ''' Fills do not stack rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Two commands: 0 = UPDATE used by KapatmaGuncelle, 1 = SELECT used by Fill.
        ''' </summary>
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        
        'The 140 slot columns m1m .. m140m (hour h of day d is m(h + 20*d)m), as a column list.
        Private Shared Function SlotKolonlari() As String
            ' Each item starts with ", " so the result can be appended straight after
            ' [OgretmenKodu] in both SELECT and INSERT.
            Dim kolonlar As String = ""
            For i As Integer = 1 To 140
                kolonlar = kolonlar & ", [m" & i & "m]"
            Next
            Return kolonlar
        End Function
        
        ''' <summary>
        ''' The mapping "Table" → DersKapatma uses identical names, so the typed table's columns
        ''' must be named OgretmenKodu and m1m..m140m.
        ''' </summary>
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DersKapatma"
            tableMapping.ColumnMappings.Add("OgretmenKodu", "OgretmenKodu")
            For i As Integer = 1 To 140
                tableMapping.ColumnMappings.Add("m" & i & "m", "m" & i & "m")
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Placeholders @p1..@p141 in the same order as the column list: @p1 is the key and
            ' @p(i+1) is slot i.
            Dim degerler As String = "@p1"
            For i As Integer = 2 To 141
                degerler = degerler & ", @p" & i
            Next
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DersKapatma] ([OgretmenKodu]" & SlotKolonlari() & ") VALUES (" & degerler & ")"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Index 0 is the teacher code and index i is slot m i m; Insert assigns values by
            ' these indexes.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            For i As Integer = 1 To 140
                Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p" & (i + 1), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "m" & i & "m", Global.System.Data.DataRowVersion.Current, Nothing))
            Next
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            ' The connection string is read from settings once, on first use.
            Me._connection.ConnectionString = My.MySettings.Default.Database3ConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' Upper bound 1, so the array holds two commands.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Dim atamalar As String = ""
            For i As Integer = 1 To 140
                ' The first assignment gets no separator, giving "[m1m] = @m1m, [m2m] = @m2m, …,
                ' [m140m] = @m140m".
                atamalar = atamalar & (If(i = 1, "", ", ")) & "[m" & i & "m] = @m" & i & "m"
            Next
            ' LIKE makes % or _ in the passed code act as wildcards; a plain code matches rows
            ' with that code.
            Me._commandCollection(0).CommandText = "UPDATE DersKapatma SET " & atamalar & " WHERE (OgretmenKodu LIKE @OgretmenKodu)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            For i As Integer = 1 To 140
                ' The slot parameters take indexes 0..139, with a size of 1 because each flag is a
                ' single character.
                Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@m" & i & "m", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "m" & i & "m", Global.System.Data.DataRowVersion.Current, Nothing))
            Next
            ' Added last, so the teacher code is parameter index 140; its Original row version
            ' matters only for row-based updates, not for KapatmaGuncelle.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenKodu", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenKodu", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' This SELECT sits at index 1, not 0, unlike in the student adapter.
            Me._commandCollection(1).CommandText = "SELECT [OgretmenKodu]" & SlotKolonlari() & " FROM [DersKapatma]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub

        'Form1 reads the closed hours of the chosen teacher.
        Public Overloads Overridable Function Fill(ByVal dataTable As Database3DataSet.DersKapatmaDataTable) As Integer
            ' Index 1 is the SELECT; using index 0 here would run the UPDATE.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' g(0)..g(139) are the flags for m1m..m140m and g(140) is the teacher code; g needs at
        ''' least 141 items or indexing fails. Returns the rows updated, 0 when no code matches.
        ''' </summary>
        Public Overloads Overridable Function KapatmaGuncelle(ByVal ParamArray g() As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(0)
            Dim i As Integer = 0
            Do While (i < command.Parameters.Count)
                If (g(i) Is Nothing) Then
                    command.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    command.Parameters(i).Value = CType(g(i),String)
                End If
                i = (i + 1)
            Loop
            ' Opens the connection only if it is not already open, and closes it afterwards only
            ' if it was Closed, even when the update throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        'The key column first, then the 140 slots in index order, as the callers pass them.
        Public Overloads Overridable Function Insert(ByVal ParamArray p() As String) As Integer
            Dim i As Integer = 0
            Do While (i < Me.Adapter.InsertCommand.Parameters.Count)
                If (p(i) Is Nothing) Then
                    Me.Adapter.InsertCommand.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    Me.Adapter.InsertCommand.Parameters(i).Value = CType(p(i),String)
                End If
                i = (i + 1)
            Loop
            ' Same open/close rule as KapatmaGuncelle: a connection opened by the caller is left
            ' open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = Me.Adapter.InsertCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
