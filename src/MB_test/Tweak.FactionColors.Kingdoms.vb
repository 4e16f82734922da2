' Maps the mod currently selected in frmMain.modType to per-faction values, one pair of read-only
' properties per kingdom plus a color property for outlaws. Each getter is its own Select Case
' over the same thirteen mod labels, so nothing is cached and every read reflects whatever modType
' holds at that moment. The color properties return 5 for every listed mod and 0 for an unlisted
' one, because their Result is never assigned on a miss. The ID properties return a per-mod
' string, an empty string for the Brytenwalda and Prophesy of Pendor entries, and
' frmMain.dummyString for any label not listed.
Namespace MB_test
Partial Public Class Tweak
    Partial Public Structure _FactionColors
        ''' <summary>
        ''' Gives the same color field number, 5, for every listed mod. The per-mod cases keep its
        ''' shape the same as the ID properties, so one mod's value can change without touching the
        ''' others.
        ''' </summary>
        Public ReadOnly Property KhergitKhanateColorField() As Integer
            Get
                ' Left unassigned on purpose for unlisted mods: an Integer local starts at 0, so a
                ' modType that matches no Case makes this property return 0, not 5.
                Dim Result As Integer

                ' Case labels are compared as whole strings, so spacing counts; for example
                ' "WARBAND: Native 1.143 (default)" with single spaces matches nothing here and
                ' yields 0.
                Select Case frmMain.modType

                    ' The two spaces after the colon and before "(default)" are part of the label
                    ' that modType must hold for this case to match.
                    Case "WARBAND:  Native 1.143  (default)"
                        Result = 5

                    Case "WARBAND:  Native 1.134"
                        Result = 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Result = 5

                    Case "WARBAND:  Brytenwalda 1.332"
                        Result = 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Result = 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Result = 5

                    ' Labels carry a game prefix (WARBAND, WF&S, M&B) ahead of the mod name, so
                    ' the same mod name under two prefixes is two separate cases.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Result = 5

                    Case "M&B:  Native 1.011  (default)"
                        Result = 5

                End Select

                ' Reached on every path, including a miss, so the getter never throws for an
                ' unknown modType; it just returns the Integer default.
                Return Result

            End Get
        End Property

        ''' <summary>
        ''' Returns the ID text for this faction under the selected mod. Unlike the color getters,
        ''' an unlisted mod does not fall through to a default value: Case Else hands back
        ''' frmMain.dummyString.
        ''' </summary>
        Public ReadOnly Property KhergitKhanateID() As String
            Get
                ' Each Case returns directly, so no local result is needed and the first matching
                ' label decides the value.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143, Native 1.134, 1257 AD, Diplomacy, both Floris versions and
                        ' WF&S all share this string; only Custom Commander and M&B differ among
                        ' the non-empty entries.
                        Return "432345564227567633"

                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567633"

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567633"

                    Case "WARBAND:  Brytenwalda 1.332"
                        ' An empty string, not dummyString, marks a listed mod with no value for
                        ' this faction, so callers can tell "known mod, no ID" apart from "unknown
                        ' mod".
                        Return ""

                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander's value ends one digit higher than the shared Native
                        ' value (...634 against ...633); the same one-step offset recurs in the
                        ' other kingdom ID properties.
                        Return "432345564227567634"

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567633"

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567633"

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567633"

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567633"

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 ends one digit lower than the shared Native value (...632
                        ' against ...633), the opposite offset to Custom Commander.
                        Return "432345564227567632"

                    ' Fallback for any modType outside the thirteen labels above, including an
                    ' empty or misspelled one.
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Same shape as the Khergit color property: 5 for each listed mod, 0 when modType matches
        ''' none.
        ''' </summary>
        Public ReadOnly Property NordsColorField() As Integer
            Get
                Dim Result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Result = 5

                    Case "WARBAND:  Native 1.134"
                        Result = 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Result = 5

                    Case "WARBAND:  Brytenwalda 1.332"
                        Result = 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Result = 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Result = 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Result = 5

                    Case "M&B:  Native 1.011  (default)"
                        Result = 5

                End Select

                ' An unmatched modType still arrives here with Result at 0.
                Return Result

            End Get
        End Property

        ''' <summary>
        ''' Across kingdoms the values for one mod step by one: under Native 1.143 Khergit gives
        ''' ...633 and this property gives ...634; under Custom Commander they are ...634 and
        ''' ...635.
        ''' </summary>
        Public ReadOnly Property NordsID() As String
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567634"

                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567634"

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567634"

                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda and the three Prophesy of Pendor entries return empty here
                        ' too, matching the Khergit property.
                        Return ""

                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567635"

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567634"

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567634"

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567634"

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567634"

                    Case "M&B:  Native 1.011  (default)"
                        ' For M&B this is ...633, the value the WARBAND Native entries use for
                        ' Khergit, so IDs cannot be compared across mods.
                        Return "432345564227567633"

                    Case Else
                        ' Unlisted mods get dummyString, the same fallback as every other ID
                        ' property.
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' 5 for each listed mod and 0 for an unmatched modType, like the other color properties.
        ''' </summary>
        Public ReadOnly Property RhodoksColorField() As Integer
            Get
                Dim Result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Result = 5

                    Case "WARBAND:  Native 1.134"
                        Result = 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Result = 5

                    Case "WARBAND:  Brytenwalda 1.332"
                        Result = 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Result = 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Result = 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Result = 5

                    Case "M&B:  Native 1.011  (default)"
                        Result = 5

                End Select

                ' 0 here means the selected mod was not one of the listed labels.
                Return Result

            End Get
        End Property

        ''' <summary>
        ''' Continues the one-step pattern: Native 1.143 gives ...635 here, one above Nords' ...634.
        ''' </summary>
        Public ReadOnly Property RhodoksID() As String
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567635"

                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567635"

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567635"

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""

                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander stays one above the shared value, ...636 against
                        ' ...635.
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

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567635"

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B again sits one below the shared Native value: ...634 against ...635.
                        Return "432345564227567634"

                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 5 for every listed mod, 0 otherwise.
        ''' </summary>
        Public ReadOnly Property SarranidSultanateColorField() As Integer
            Get
                Dim Result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Result = 5

                    Case "WARBAND:  Native 1.134"
                        Result = 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Result = 5

                    Case "WARBAND:  Brytenwalda 1.332"
                        Result = 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Result = 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Result = 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Result = 5

                    Case "M&B:  Native 1.011  (default)"
                        Result = 5

                End Select

                ' 0 when the Select found no matching label.
                Return Result

            End Get
        End Property

        ''' <summary>
        ''' Under Native 1.143 the four kingdom IDs run ...633, ...634, ...635, ...636 for Khergit,
        ''' Nords, Rhodoks and this faction.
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

                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander keeps its one-higher offset: ...637.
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

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567636"

                    Case "M&B:  Native 1.011  (default)"
                        ' The only non-string return in the ID properties: the Integer -1 is
                        ' converted to the text "-1" on return, so M&B 1.011 yields "-1" here
                        ' rather than an ID string.
                        Return -1

                    Case Else
                        ' Unlisted mods still get dummyString, so "-1" is specific to the M&B
                        ' label.
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Outlaws have a color property but no ID property in this structure; like the others it
        ''' returns 5 for each listed mod and 0 for an unmatched modType.
        ''' </summary>
        Public ReadOnly Property OutlawsColorField() As Integer
            Get
                Dim Result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Result = 5

                    Case "WARBAND:  Native 1.134"
                        Result = 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Result = 5

                    Case "WARBAND:  Brytenwalda 1.332"
                        Result = 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Result = 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Result = 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Result = 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Result = 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Result = 5

                    Case "M&B:  Native 1.011  (default)"
                        Result = 5

                End Select

                ' An unknown modType returns 0 here as well, never an error.
                Return Result

            End Get
        End Property

    End Structure

End Class
End Namespace
