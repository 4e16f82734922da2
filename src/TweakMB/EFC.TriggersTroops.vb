' Maps the currently selected module type, read from frmMain.modType on every property access, to
' per-module integer values: the Horse trigger value and the trp_cattle troop value. Each property
' is a Select Case over exact display strings, so a string that differs even in spacing matches no
' case, and the two spaces after each colon are part of the match. When nothing matches, the
' getter finishes without a Return and yields the Integer default of 0. Neither structure keeps
' state of its own, so results change as soon as modType changes.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Triggers
        ''' <summary>
        ''' Three values occur: 77 for WF&amp;S Native 1.143, 48 for M&amp;B Native 1.011, and 62 or
        ''' 63 for the rest; for example Brytenwalda 1.335 gives 62 while Brytenwalda 1.332 gives
        ''' 63.
        ''' </summary>
        Public ReadOnly Property Horse As Integer
            Get
                ' The whole string is compared, so these case labels must stay identical to the
                ' values frmMain.modType can hold, or lookups fall through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 62
                    Case "WARBAND:  Native 1.134"
                        Return 63
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 63
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 63
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 62
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 62
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 63
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 63
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 63
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 63
                    Case "WF&S:  Native 1.143  (default)"
                        Return 77
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 63
                    Case "M&B:  Native 1.011  (default)"
                        Return 48
                End Select
            End Get
        End Property

    End Structure

    Public Structure _Troops
        Private filler As Boolean 'VB.Net Structures are not allowed to be empty

        ''' <summary>
        ''' Every listed Warband and WF&amp;S entry gives -1 and only M&amp;B Native 1.011 gives 6;
        ''' an unlisted module type gives 0, not -1, because there is no Case Else.
        ''' </summary>
        Public ReadOnly Property trp_cattle As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1
                    Case "WF&S:  Native 1.143  (default)"
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 6
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
