Namespace DictionaryDataSetTableAdapters
    Partial Public Class SignSequenceTableAdapter


        ''' <summary>
        '''     Allows the TableAdapter to be configured with an existing SQLiteConnection instead of requiring it create one itself
        ''' </summary>
        Public Property PublicConnection() As SQLite.SQLiteConnection
            Get
                Return Connection
            End Get
            Set
                Connection = value
            End Set
        End Property

        Public Sub AssignConnection(conn As SQLite.SQLiteConnection, Optional trans As SQLite.SQLiteTransaction = Nothing)
            Connection = conn
            ' Only the adapter's insert, delete and update commands join trans; DeletebyFrame,
            ' GetID and InsertQuery do not.
            If trans IsNot Nothing Then
                Adapter.InsertCommand.Transaction = trans
                Adapter.DeleteCommand.Transaction = trans
                Adapter.UpdateCommand.Transaction = trans
            End If
            ' Rows stay pending after Update, so the caller accepts changes only after committing.
            Adapter.AcceptChangesDuringUpdate = False
            Adapter.ContinueUpdateOnError = False
        End Sub

    End Class
End Namespace
