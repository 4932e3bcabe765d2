' Forwards selected messages to the window under the mouse cursor, re-sending each with its
' original parameters. Windows Forms calls PreFilterMessage before dispatching each message once
' the filter is registered, and its Boolean result decides whether the original message is
' suppressed.
Imports XXHighEnd
Namespace Global.Sentinels
    Friend NotInheritable Class HoverMessageFilter
        Implements IMessageFilter
        Private Structure PointPair
            Public First As Point
            Public Second As Point
        End Structure
        Private cursorPair As PointPair

        Private Declare Function getcursorpos Lib "user32" (ByVal pair As PointPair) As Long

        Private firstPoint, secondPoint As System.Drawing.Point

        Public Declare Function WindowFromPoint Lib "user32.dll" (ByVal first As System.Drawing.Point) As IntPtr
        Private Declare Function GetClassName Lib "user32" Alias "GetClassNameA" (ByVal hWnd As Long, ByVal className As String, ByVal maxCount As Long) As Long
        Public Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        Private Const WM_MOUSEWHEEL As Integer = &H20A

        Private Const WM_MOUSEHWHEEL As Integer = &H20E
        Public Function PreFilterMessage(ByRef pm As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
            Dim msgId As Integer = Sentinel137.nzj(pm)
            ' Any message failing this test returns False and passes through untouched.
            If SingletonHolder372.shn(msgId, Constants.GetInt(192196)) Then
                ' Cursor.Position is in screen coordinates, which WindowFromPoint expects.
                firstPoint = System.Windows.Forms.Cursor.Position
                secondPoint = cursorPair.Second

                Dim gp As IntPtr = WindowFromPoint(firstPoint)

                Dim xy As System.Drawing.Point
                dbi.qaz(xy, DryFlag.nfi(daz.qah(pm)))
                ' Exit Function returns the Boolean default False here, so nothing is re-sent and
                ' the original message is dispatched normally.
                If (dbc.qan(gp, dbf.qat(pm))) Then Exit Function

                Dim nb As IntPtr = SendMessage(gp, CUInt(Sentinel137.nzj(pm)), Sentinel077.nut(pm), daz.qah(pm))

                Dim t As String = StringTable.GetString(465914)
                Dim t1 As String = ""

                Dim b As Integer

                b = NeutralSeal.mwf(t, t1)

                ' True drops the original message from dispatch. The outcome depends only on this
                ' constant, not on the SendMessage result.
                Return Constants.GetInt(192200) <> 0
            Else : Return False
            End If
        End Function

    End Class
End Namespace
