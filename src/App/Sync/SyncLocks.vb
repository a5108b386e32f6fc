' Holds two shared objects for callers to lock on.
Namespace App.Sync

    Public Module SyncLocks

        Public SyncRoot As Object = New Object()

        Public ObjectLock As Object = New Object()

    End Module
End Namespace
