' Stands in for System.Data.SqlServerCe.SqlCeDataAdapter (SQL Server Compact): the framework's DbDataAdapter
' with its commands typed as SqlCeCommand, as the generated TableAdapters use them.

Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property
End Class
