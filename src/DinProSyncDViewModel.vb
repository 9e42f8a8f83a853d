' Lets data bindings track this view model by raising PropertyChanged for a named property through
' one private helper.
Imports System.ComponentModel

Public Class DinProSyncDViewModel
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Private Sub FirePropertyChanged(ByVal propertyName)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
