' Stand-in for System.Data.OleDb.OleDbDataAdapter (the Jet OLE DB provider, not available here):
' Fill and Update come from DbDataAdapter; this adds the typed commands the generated TableAdapters set.
Option Strict On

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Unlike the real OleDbDataAdapter, this stub has no constructors that take command text with
    ''' a connection or connection string, and it has no RowUpdating or RowUpdated events.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
