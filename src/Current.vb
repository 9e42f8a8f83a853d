''' <summary>
''' Keeps process-wide Shared state: one SyncProfile, two Boolean flags and one article name. The
''' Synchronization attribute serializes calls to instances, not access to Shared members.
''' </summary>
<System.Runtime.Remoting.Contexts.Synchronization()> _
Public Class Current
    Inherits ContextBoundObject
    Public Shared Property Profile As SyncProfile
    Public Shared Property ManageArticles As Boolean = False
    ''' <summary>
    ''' Starts empty, so no article is named until code assigns one.
    ''' </summary>
    Public Shared Property ArticleToManage As String = String.Empty
    Public Shared Property Synchronize As Boolean = False

End Class
