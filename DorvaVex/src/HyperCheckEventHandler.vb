''' <summary>
''' Handler signature taking the raising object and a HyperCheckEventArgs instance.
''' </summary>
Public Delegate Sub HyperCheckEventHandler(ByVal sender As Object, ByVal e As HyperCheckEventArgs)
