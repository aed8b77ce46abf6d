Namespace RADIO_LM.Gestures
	''' <summary>
	''' Arguments for a Gestures event.
	''' </summary>
	Public Class GestureEventArgs
		Inherits System.EventArgs
		Private gGestureType As GestureType
		Private pGestureStart As System.Drawing.Point
		Private pGestureEnd As System.Drawing.Point
		Private bAcceptGesture As Boolean
		''' <summary>
		''' The GestureType describing the current gesture.
		''' </summary>
		Public ReadOnly Property GestureType() As GestureType
			Get
				Return gGestureType
			End Get
		End Property
		''' <summary>
		''' Where the gesture started.
		''' </summary>
		Public ReadOnly Property GestureStartPosition() As System.Drawing.Point
			Get
				Return pGestureStart
			End Get
		End Property
		''' <summary>
		''' Where the gesture ended.
		''' </summary>
		Public ReadOnly Property GestureEndPosition() As System.Drawing.Point
			Get
				Return pGestureEnd
			End Get
		End Property
		''' <summary>
		''' Whether this gesture should be accepted or simply ignored.
		''' </summary>
		''' <remarks>
		''' Ignored gestures allow the context menu to be shown, and therefore you should
		''' set this after receiving the Gestures event if the gesture looks like the beginning
		''' of your mouse gesture.
		''' </remarks>
		Public Property AcceptGesture() As Boolean
		Get
			Return bAcceptGesture
		End Get
		Set(ByVal Value As Boolean)
			bAcceptGesture = Value
		End Set
		End Property

		''' <summary>
		''' Create a new GestureEventArgs.
		''' </summary>
		''' <param name="gestureType">The type of gesture detected.</param>
		''' <param name="gestureStartPosition">Where the gesture started.</param>
		''' <param name="gestureEndPosition">Where the gesture ended.</param>
		Public Sub New(ByVal gestureType As GestureType, ByVal gestureStartPosition As System.Drawing.Point, ByVal gestureEndPosition As System.Drawing.Point)
			gGestureType = gestureType
			pGestureStart = gestureStartPosition
			pGestureEnd = gestureEndPosition
			' Gestures are ignored unless a handler opts in.
			bAcceptGesture = False
		End Sub
	End Class
	''' <summary>
	''' Delegate for a handler for a Gestures event.
	''' </summary>
	''' <param name="sender">The GestureFilter that detected the event.</param>
	''' <param name="e">A GestureEventArgs describing the gesture.</param>
	Public Delegate Sub GestureEventHandler(ByVal sender As Object, ByVal e As GestureEventArgs)
	''' <summary>
	''' IMessageFilter that detects mouse gestures.
	''' </summary>
	Public Class GestureFilter
		Implements IMessageFilter
		''' <summary>
		''' The Gestures event is raised whenever a gesture is recorded.
		''' </summary>
		Public Event Gestures As GestureEventHandler
		''' <summary>
		''' Window message -- the window was activated or deactivated.
		''' </summary>
		Private Const WM_ACTIVATE As Integer = 6
		''' <summary>
		''' Window message -- the right mouse button was pressed.
		''' </summary>
		Private Const WM_RBUTTONDOWN As Integer = &H204
		''' <summary>
		''' Window message -- the mouse was moved on the client area of the window.
		''' </summary>
		Private Const WM_MOUSEMOVE As Integer = &H200
		''' <summary>
		''' Window message -- the right mouse button was released.
		''' </summary>
		Private Const WM_RBUTTONUP As Integer = &H205
		''' <summary>
		''' Posts a message to a window's message queue.
		''' </summary>
		Private Declare Auto Function PostMessage Lib "user32" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

		''' <summary>
		''' Default hysteresis value -- mouse movements less than this are ignored.
		''' </summary>
		Private Const DEFAULT_HYSTERESIS_PIXELS As Integer = 8

		''' <summary>
		''' In-progress hysteresis value.
		''' </summary>
		Protected hysteresis As Integer = DEFAULT_HYSTERESIS_PIXELS

		''' <summary>
		''' Used by the GestureType property.
		''' </summary>
		Private gGestureType As GestureType = GestureType.None
		''' <summary>
		''' The GestureType to detect.
		''' </summary>
		Public Property GestureType() As GestureType
		Get
			Return gGestureType
		End Get
		Set(ByVal Value As GestureType)
			gGestureType = Value
		End Set
		End Property
		''' <summary>
		''' True  if the GestureFilter is in the middle of monitoring a gesture.
		''' </summary>
		Private checkGesture As Boolean = False
		''' <summary>
		''' The GestureType last detected.
		''' </summary>
		Private recordGesture As GestureType = GestureType.None
		''' <summary>
		''' An array containing all the points in the current gesture.
		''' </summary>
		Private GestureArray As System.Collections.ArrayList = Nothing
		''' <summary>
		''' Implements IMessageFilter.PreFilterMessage -- used to track mouse movements.
		''' </summary>
		Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
			' Only the right-button-up that ends a recognised, accepted gesture is swallowed
			' (True); every other message passes through unchanged.
			Dim endingGesture As Boolean = False
			' A GestureType of zero or below switches tracking off entirely, so right clicks
			' behave normally.
			If gGestureType > 0 Then
				If checkGesture Then
					If m.Msg = WM_MOUSEMOVE Then
						AddToGesture()
					ElseIf m.Msg = WM_RBUTTONUP Then
						endingGesture = EndGesture()
						If endingGesture Then
							' Packs 0x7FFF into both the low (x) and high (y) words of lParam.
							Dim lparam As Integer = &H7FFF7FFF
							' The posted copy arrives after checkGesture is already False, so this
							' filter lets it through instead of treating it as another gesture
							' end.
							PostMessage(m.HWnd, WM_RBUTTONUP, m.WParam.ToInt32(), lparam)
						End If
					ElseIf m.Msg = WM_ACTIVATE Then
						' Activation changes drop the gesture in progress without raising an
						' event; the next right-button-down starts a fresh one.
						checkGesture = False
					End If
				Else
					If m.Msg = WM_RBUTTONDOWN Then
						BeginGesture()
					End If
				End If
			End If
			Return endingGesture
		End Function
		''' <summary>
		''' Start recording points from a gesture.
		''' </summary>
		Private Sub BeginGesture()
			' Points come from Cursor.Position rather than the message, so every recorded point is
			' in screen coordinates.
			GestureArray = New System.Collections.ArrayList()
			GestureArray.Add(Cursor.Position)
			checkGesture = True
		End Sub
		''' <summary>
		''' Continue recording points from a gesture.
		''' </summary>
		Private Sub AddToGesture()
			GestureArray.Add(Cursor.Position)
		End Sub
		''' <summary>
		''' End recording points from a gesture and raises the Gestures event if appropriate.
		''' </summary>
		''' <returns>Whether the gesture should be accepted.</returns>
		Private Function EndGesture() As Boolean
			checkGesture = False

			Dim upGesture As Boolean , downGesture As Boolean , leftGesture As Boolean , rightGesture As Boolean , acceptGesture As Boolean = False
			GestureArray.Add(Cursor.Position)
			Dim gestureStart As Point = CType(GestureArray(0), Point)
			Dim gestureEnd As Point = CType(GestureArray(GestureArray.Count - 1), Point)

			Dim x As Integer = gestureStart.X - gestureEnd.X
			Dim y As Integer = gestureStart.Y - gestureEnd.Y
			' Screen Y grows downward, so a positive y means the end is above the start. Example:
			' start (100,100), end (95,80) gives x=5, y=20: vertical only, since 5 is within the
			' 8-pixel threshold.
			If Math.Abs(y) > DEFAULT_HYSTERESIS_PIXELS Then
				upGesture = y > 0
				downGesture = Not(upGesture)
			End If

			If Math.Abs(x) > DEFAULT_HYSTERESIS_PIXELS Then
				leftGesture = x > 0
				rightGesture = Not(leftGesture)
			End If

			If (upGesture  Or  downGesture ) And (leftGesture  Or  rightGesture) Then
				' Both axes already exceed 8 pixels here, so neither divisor can be zero.
				If Math.Abs(x) > Math.Abs(y) Then
					' A diagonal whose main axis is over 7 times the other collapses to a straight
					' stroke, e.g. x=80, y=10 gives 8 and drops the vertical part.
					If Math.Abs(x) / Math.Abs(y) > 7 Then
						upGesture = False
						downGesture = False
					End If
				Else
					If Math.Abs(y) / Math.Abs(x) > 7 Then
						rightGesture = False
						leftGesture = False
					End If
				End If
			End If

			recordGesture = GestureType.None
			If upGesture Or downGesture Then
				If rightGesture Or leftGesture Then
					recordGesture = InterpretGesture(gestureStart, gestureEnd, upGesture, downGesture, leftGesture, rightGesture)
				Else
					If upGesture Then
						recordGesture = GestureType.Up
					Else
						recordGesture = GestureType.Down
					End If
				End If
			Else
				If rightGesture Or leftGesture Then
					If rightGesture Then
						recordGesture = GestureType.Right
					Else
						recordGesture = GestureType.Left
					End If
				End If
			End If
			If recordGesture <> GestureType.None Then
				' GestureType is a bit mask; only gestures included in it raise the event.
				If (Me.GestureType And recordGesture) <> 0 Then
					Dim ge As New GestureEventArgs(recordGesture, gestureStart, gestureEnd)
					RaiseEvent Gestures(Me, ge)
					' AcceptGesture starts False, so without a handler that sets it the
					' right-button-up is not swallowed.
					acceptGesture = ge.AcceptGesture
				End If
			End If
			Return acceptGesture
		End Function
		''' <summary>
		''' Creates a GestureType from a beginning and ending point and hints using the directional
		''' parameters.
		''' </summary>
		''' <param name="Beginning">The beginning point of the gesture.</param>
		''' <param name="Ending">The ending point of the gesture.</param>
		''' <param name="Up">Whether the user moved up.</param>
		''' <param name="Down">Whether the user moved down.</param>
		''' <param name="Left">Whether the user moved left.</param>
		''' <param name="Right">Whether the user moved right.</param>
		Private Function InterpretGesture(ByVal Beginning As Point, ByVal Ending As Point, ByVal Up As Boolean , ByVal Down As Boolean , ByVal Left As Boolean , ByVal Right As Boolean) As GestureType
			Dim retVal As GestureType = GestureType.None

			Dim cUp As Integer = 0
			Dim cDown As Integer = 0
			For Each p As Point In GestureArray
				' Y of the start-to-end line at p.X. The divisor is never zero because this is
				' only reached when the horizontal move exceeds 8 pixels. Example: start (0,0),
				' end (20,-10), p (10,-2) gives pVal -5, and -2 > -5 counts toward cUp.
				Dim pVal As Integer = CInt(((p.X - Beginning.X) * (Beginning.Y - Ending.Y)) / (Beginning.X - Ending.X) + Beginning.Y)

				' The start and end points lie on the line, so they normally count toward cDown.
				If p.Y > pVal Then
					cUp += 1
				Else
					cDown += 1
				End If
			Next

			If Up Then
				If Left Then
					' Ties (cUp = cDown) always pick the second variant.
					If cUp > cDown Then
						retVal = GestureType.LeftAndUp
					Else
						retVal = GestureType.UpAndLeft
					End If
				Else
					If cUp > cDown Then
						retVal = GestureType.RightAndUp
					Else
						retVal = GestureType.UpAndRight
					End If
				End If
			ElseIf Down Then
				If Left Then
					If cUp > cDown Then
						retVal = GestureType.DownAndLeft
					Else
						retVal = GestureType.LeftAndDown
					End If
				Else
					If cUp > cDown Then
						retVal = GestureType.DownAndRight
					Else
						retVal = GestureType.RightAndDown
					End If
				End If
			End If
			Return retVal
		End Function
		''' <summary>
		''' Creates a GestureFilter that accepts AllTypes gestures.
		''' </summary>
		Public Sub New()
			' The parameterless filter reports every gesture type.
			gGestureType = GestureType.AllTypes
		End Sub
		''' <summary>
		''' Creates a GestureFilter that accepts the given gesture types.
		''' </summary>
		''' <param name="gestureTypes">A bitwise OR of the gesture types this class should accept.</param>
		Public Sub New(ByVal gestureTypes As GestureType)
			gGestureType = gestureTypes
		End Sub
	End Class
End Namespace
