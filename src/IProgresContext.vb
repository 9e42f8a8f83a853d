''' <summary>
''' What a sync run needs from the window that shows it: the progress bars to move, whether
''' the user cancelled, and the profile being synchronised.
''' </summary>
Public Interface IProgresContext
    Sub UpdateProgress(bar As ProgressBar, progress As Double)
    Sub UpdateMaximum(bar As ProgressBar, maximum As Double)
    Sub UpdateMinimum(bar As ProgressBar, mimimum As Double)
    Sub Finish(bar As ProgressBar)
    ReadOnly Property Canceled(bar As ProgressBar) As Boolean
    ReadOnly Property Profile As SyncProfile
End Interface
