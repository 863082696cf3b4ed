''' <summary>
''' Borderless notice shown without blocking while a simulation is prepared. The caller sets
''' Label.Text, then calls Show and Refresh so it is painted before the work starts, and Hide when
''' the work is done.
''' </summary>
Public Class WaitPopUp
End Class
