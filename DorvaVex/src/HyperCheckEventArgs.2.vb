''' <summary>
''' Handler signature taking the raising object and a HyperCheckedLeaveArgs instance.
''' </summary>
Public Delegate Sub HyperCheckedLeaveEventHandler(ByVal sender As Object, ByVal e As HyperCheckedLeaveArgs)
