' Three read-only properties each turn the current mod selection, read from frmMain.modType, into
' one integer per supported mod. Each getter compares that string against a fixed list of labels
' in turn and returns the number paired with the first exact match, or 0 when nothing matches. The
' string is read again on every access, so callers always get the value for whatever mod is
' selected at that moment, and nothing is cached here.
Namespace TweakMB
Partial Public Class Tweak
    Partial Structure _CompanionManagement

        ''' <summary>
        ''' Returns the integer for the selected label; for example, the second label checked yields
        ''' 91, while an unrecognized label falls through to 0.
        ''' </summary>
        Public ReadOnly Property DisableMoralityComplaintsField() As Integer
            Get
                'Standard M&B
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then Return 91
                If frmMain.modType = "WARBAND:  Native 1.134" Then Return 91
                If frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then Return 91
                If frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then Return 91
                If frmMain.modType = "WARBAND:  Brytenwalda 1.335" Then Return 91
                If frmMain.modType = "WARBAND:  Brytenwalda 1.36" Then Return 91
                If frmMain.modType = "WARBAND:  Custom Commander 1.326" Then Return 91
                If frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then Return 91
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 91
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 91
                ' The four labels from here on share 99 rather than the 91 returned for the ten
                ' labels above.
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 99
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 99
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 99
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.41" Then Return 99


                ' The three remaining labels, in the WF&S and M&B groups, all return 34 in this
                ' lookup.
                If frmMain.modType = "WF&S:  Native 1.143  (default)" Then Return 34
                If frmMain.modType = "WF&S:  Native 1.138 - 1.139" Then Return 34

                If frmMain.modType = "M&B:  Native 1.011  (default)" Then Return 34

                ' 0 is the result for any label not listed above, including an empty or unset
                ' selection.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Uses the same label list and order as the lookup above: the same ten labels give 134,
        ''' the next four give 142, and the last three give 68.
        ''' </summary>
        Public ReadOnly Property DisablePersonalityComplaintsField() As Integer
            Get
                'Standard M&B
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then Return 134
                If frmMain.modType = "WARBAND:  Native 1.134" Then Return 134
                If frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then Return 134
                If frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then Return 134
                If frmMain.modType = "WARBAND:  Brytenwalda 1.335" Then Return 134
                If frmMain.modType = "WARBAND:  Brytenwalda 1.36" Then Return 134
                If frmMain.modType = "WARBAND:  Custom Commander 1.326" Then Return 134
                If frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then Return 134
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 134
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 134
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 142
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 142
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 142
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.41" Then Return 142


                If frmMain.modType = "WF&S:  Native 1.143  (default)" Then Return 68
                If frmMain.modType = "WF&S:  Native 1.138 - 1.139" Then Return 68

                If frmMain.modType = "M&B:  Native 1.011  (default)" Then Return 68

                ' A 0 result only means that no label matched, as in the other two lookups.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Unlike the two lookups above, values here vary within a group: several labels share 135,
        ''' while others have their own value, such as 170, 419 or 629.
        ''' </summary>
        Public ReadOnly Property DisableCompanionInteractionField() As Integer
            Get
                'Standard M&B
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then Return 135
                If frmMain.modType = "WARBAND:  Native 1.134" Then Return 135
                If frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then Return 170
                If frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then Return 419
                If frmMain.modType = "WARBAND:  Brytenwalda 1.335" Then Return 625
                If frmMain.modType = "WARBAND:  Brytenwalda 1.36" Then Return 629
                If frmMain.modType = "WARBAND:  Custom Commander 1.326" Then Return 283
                If frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then Return 135
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 287
                If frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 347
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 165
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 165
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 165
                If frmMain.modType = "WARBAND:  Prophesy of Pendor 3.41" Then Return 165


                ' The two WF&S labels differ here, 842 versus 135, although they return equal
                ' values in the other two lookups.
                If frmMain.modType = "WF&S:  Native 1.143  (default)" Then Return 842
                If frmMain.modType = "WF&S:  Native 1.138 - 1.139" Then Return 135

                If frmMain.modType = "M&B:  Native 1.011  (default)" Then Return 847

                ' Fall-through result when the selected label matches none of the checks above.
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace
