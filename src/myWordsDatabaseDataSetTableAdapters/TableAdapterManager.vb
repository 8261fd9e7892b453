Option Strict Off
Option Explicit On

Namespace myWordsDatabaseDataSetTableAdapters

    '''<summary>
    '''Holds the dataset's table adapters and the order in which their changes are saved.
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property WordsTableAdapter() As WordsTableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        '''<summary>
        '''Update order option: inserts first, then updates, then deletes.
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
