' Reads, inserts and deletes teachers' secondary subjects in the YanBranslar table of the database
' named by the Database1ConnectionString setting. The adapter, the connection and a two-command
' array are created lazily by their properties, and every command is wired to the same connection.
' Bul fills a caller's table from the SELECT at index 0, Insert runs the adapter's INSERT with two
' values, and YanBransSil runs the DELETE at index 1 directly. Insert and YanBransSil open the
' connection only when it is closed and restore that state afterwards. The Connection setter is
' the one place that moves all of these commands to another connection.
Namespace Database1DataSetTableAdapters
    
    '''<summary>
    '''Teachers' secondary subjects (Database1). YanBransSil drops a teacher's, before Form8 writes them anew.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class YanBranslarTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the mapping and InsertCommand. Its SelectCommand is set by Bul, and the DELETE is
        ''' never attached to it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' True from the constructor, so Bul empties the target table before filling it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' First use runs InitAdapter, which reads Connection and so may create the connection as
        ''' well.
        ''' </summary>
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
                ' The new connection is stored before Adapter is read, so an adapter first built
                ' inside this setter already picks up the new value.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Reading CommandCollection builds both commands if needed, so the SELECT and the
                ' DELETE are moved together with the INSERT.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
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
        
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Maps the default "Table" source to YanBranslar by matching column names, so Bul's
            ' results fill OgretmenNo and YanBransi.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "YanBranslar"
            tableMapping.ColumnMappings.Add("OgretmenNo", "OgretmenNo")
            tableMapping.ColumnMappings.Add("YanBransi", "YanBransi")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The two positional parameters are set by index in Insert, so @p1 must stay
            ' OgretmenNo and @p2 must stay YanBransi.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [YanBranslar] ([OgretmenNo], [YanBransi]) VALUES (@p1, @p2)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "YanBransi", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Database1ConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            ' An upper bound of 1 gives two slots: index 0 for the SELECT used by Bul and index 1
            ' for the DELETE used by YanBransSil.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' LIKE treats "%" and "_" in the argument as wildcards, so a plain teacher number
            ' returns only that teacher's subjects.
            Me._commandCollection(0).CommandText = "SELECT OgretmenNo, YanBransi FROM YanBranslar WHERE (OgretmenNo LIKE @OgretmenNo)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenNo", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The same LIKE applies to deletion: "%" would remove the rows of every teacher, and a
            ' value containing "_" can match more than one teacher number.
            Me._commandCollection(1).CommandText = "DELETE FROM YanBranslar WHERE (OgretmenNo LIKE @OgretmenNo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' YanBransSil assigns Value directly, so this parameter's SourceColumn and Original
            ' row version are not consulted on that path.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenNo", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenNo", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        ''' <summary>
        ''' Returns the count of rows Fill added. A Nothing number binds DBNull, which LIKE never
        ''' matches, so the table is then left empty or, with ClearBeforeFill off, unchanged.
        ''' </summary>
        Public Overloads Overridable Function Bul(ByVal dataTable As Database1DataSet.YanBranslarDataTable, ByVal OgretmenNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (OgretmenNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OgretmenNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' A Nothing argument is written as DBNull. The result is the affected-row count, 1 for one
        ''' successful INSERT.
        ''' </summary>
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As String) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
            End If
            If (p2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,String)
            End If
            ' The state is captured before opening so the Finally block knows whether this method
            ' opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = Me.Adapter.InsertCommand.ExecuteNonQuery
            Finally
                ' The connection is closed only if it started Closed, even when ExecuteNonQuery
                ' throws. An open connection from the caller stays open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        ''' <summary>
        ''' Returns how many rows were deleted, for example 0 for a teacher with no secondary
        ''' subjects or 3 for one with three. Nothing binds DBNull, so no row matches.
        ''' </summary>
        Public Overloads Overridable Function YanBransSil(ByVal OgretmenNo As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (OgretmenNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(OgretmenNo,String)
            End If
            ' The command reaches the shared connection through its own Connection property, and
            ' the same open and restore pattern as Insert surrounds the DELETE.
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
    End Class
    
End Namespace
