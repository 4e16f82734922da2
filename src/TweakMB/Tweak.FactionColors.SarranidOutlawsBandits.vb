' Maps the mod label held in frmMain.modType to per-mod lookup values for a few factions: ID
' strings for the Rhodoks, the Sarranid Sultanate, outlaws, mountain bandits and forest bandits,
' and integer color-field values for the Sarranid Sultanate and outlaws. Each property is a
' stateless getter that runs a Select Case over the same seventeen label strings every time it is
' read. The structure therefore stores nothing itself, and its answers change as soon as
' frmMain.modType changes, so modType must be set before any property is read. ID getters fall
' back to frmMain.dummyString for an unlisted label, while the Integer getters have no Case Else.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _FactionColors
        ''' <summary>
        ''' Returns the Rhodoks ID string for the active mod. Native, 1257 AD, Diplomacy, Floris and
        ''' both WF&amp;S labels share one value ending in 635. Custom Commander and M&amp;B Native
        ''' 1.011 each get their own value, and every Brytenwalda and Prophesy of Pendor label gets
        ''' an empty string.
        ''' </summary>
        Public ReadOnly Property RhodoksID() As String
            Get
                ' Each label is matched as a whole string, so the selected label must match
                ' character for character, including the double space after the colon and the
                ' "(default)" suffix. A label that differs only in spacing skips every Case and
                ' lands in Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567635"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567635"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567635"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander's value ends in 636, one above the Native 635, and is
                        ' the same string that SarranidSultanateID returns for Native. Values for
                        ' one faction cannot be copied from one mod's case to another without
                        ' checking.
                        Return "432345564227567636"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567635"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567635"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567635"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567635"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567635"
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native 1.011 uses a value ending in 634, one below the Warband
                        ' Native value.
                        Return "432345564227567634"
                    Case Else
                        ' An unlisted label, including an empty modType, yields
                        ' frmMain.dummyString rather than any of the ID strings above.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Integer color-field value for the Sarranid Sultanate. Every listed label returns 5, so
        ''' the result only differs between a listed label, which gives 5, and an unlisted one.
        ''' </summary>
        Public ReadOnly Property SarranidSultanateColorField() As Integer
            '_FACTION_PURPLE 5
            Get
                ' There is no Case Else. For an unlisted label the Get ends without a Return, and
                ' VB then returns the Integer default of 0, not frmMain.dummyString as the ID
                ' properties do.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the Sarranid Sultanate ID string. The Warband and WF&amp;S Native-style labels
        ''' share the value ending in 636, Custom Commander uses 637, and Brytenwalda and Pendor
        ''' labels get an empty string.
        ''' </summary>
        Public ReadOnly Property SarranidSultanateID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567636"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567636"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567636"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567637"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567636"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567636"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567636"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567636"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567636"
                    Case "M&B:  Native 1.011  (default)"
                        ' CStr(-1) gives the string "-1", which is distinct from both the numeric
                        ' IDs and the empty strings. The bandit ID properties return the same "-1"
                        ' for Custom Commander.
                        Return CStr(-1)    'DISABLED here to prevent error
                    Case Else
                        ' Same fallback as the other ID properties: any label missing from the
                        ' list returns frmMain.dummyString.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Integer color-field value for the outlaws faction. Like SarranidSultanateColorField, it
        ''' returns 5 for every listed label.
        ''' </summary>
        Public ReadOnly Property OutlawsColorField() As Integer
            Get
                ' No Case Else here either, so an unlisted label makes the getter return 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the outlaws ID string. Unlike the other ID properties, one value ending in 618
        ''' serves every non-empty case, including Custom Commander and M&amp;B Native 1.011. Only
        ''' the Brytenwalda and Pendor labels differ, with an empty string.
        ''' </summary>
        Public ReadOnly Property OutlawsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567618"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567618"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567618"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567618"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567618"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567618"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567618"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567618"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567618"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567618"
                    Case Else
                        ' An unlisted label returns frmMain.dummyString rather than the shared 618
                        ' value.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the mountain bandits ID string. Warband and WF&amp;S Native-style labels share
        ''' the value ending in 643, and Brytenwalda and Pendor get an empty string.
        ''' </summary>
        Public ReadOnly Property MountainBanditsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567643"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567643"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567643"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander returns "-1" here, not a numeric ID.
                        Return CStr(-1)   'disable (since can't delete item from faction item lists in CC conquest)
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567643"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567643"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567643"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567643"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567643"
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native 1.011 uses a value ending in 641 where the Warband-based
                        ' labels use 643. ForestBanditsID follows the same pattern with 642
                        ' against 644.
                        Return "432345564227567641"
                    Case Else
                        ' An unlisted label returns frmMain.dummyString.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the forest bandits ID string. It is structured case for case like
        ''' MountainBanditsID, with every numeric value one higher, for example 644 against 643 for
        ''' Warband Native.
        ''' </summary>
        Public ReadOnly Property ForestBanditsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567644"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567644"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567644"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        ' Same "-1" string as MountainBanditsID for Custom Commander, so both
                        ' bandit factions follow the same rule in that mod.
                        Return CStr(-1)   'disable (since can't delete item from faction item lists in CC conquest)
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567644"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567644"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567644"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567644"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567644"
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B Native 1.011 value ends in 642, two below the Warband value of
                        ' 644, matching the 641 against 643 gap in MountainBanditsID.
                        Return "432345564227567642"
                    Case Else
                        ' As in every ID property in this structure, a label missing from the list
                        ' returns frmMain.dummyString.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
