Namespace RADIO_LM.Gestures
''' <summary>
''' Callback signature used to report a recognized gesture to listeners.
''' </summary>
Public Delegate Sub GestureEventHandler(ByVal sender As Object, ByVal args As GestureEventArgs)
End Namespace
