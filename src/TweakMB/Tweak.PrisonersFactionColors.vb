' Maps the selected mod, held as the label string frmMain.modType, to per-mod constants for the
' prisoner and faction-color tweaks. Each read-only property is a Select Case over that label and
' returns either an identifier string or an integer. No property reads the structures' own fields,
' so each result depends only on frmMain.modType at the moment of the call. Because the label is
' read on every access, switching the selected mod changes every result at once, with no cache to
' reset. The public fields of _FactionColors are plain storage that callers fill in beside these
' lookups.
Imports System.ComponentModel

Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Prisoners

        ''' <summary>
        ''' Returns the identifier string for the tavern keeper prisoner purchase under the selected
        ''' mod. Several labels share one value: Native 1.143, Native 1.134 and Diplomacy 3.3.2 all
        ''' give "360287970189640302", and the four Pendor labels all give "360287970189640386". A
        ''' label must match a case exactly, including the two spaces after the colon and the two
        ''' spaces before "(default)"; otherwise it falls through to Case Else.
        ''' </summary>
        Public ReadOnly Property TavernKeepersBuyPrisonersID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "360287970189640302"
                    Case "WARBAND:  Native 1.134"
                        Return "360287970189640302"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "360287970189641713"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return "360287970189640611"
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return "360287970189640652"
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return "360287970189640652"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "360287970189640351"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "360287970189640302"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "360287970189640303"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "360287970189640303"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return "360287970189640386"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return "360287970189640386"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return "360287970189640386"
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return "360287970189640386"
                    Case "WF&S:  Native 1.143  (default)"
                        Return "360287970189640242"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "360287970189640242"
                    Case "M&B:  Native 1.011  (default)"
                        Return "360287970189640122"
                    ' An unlisted label gets an empty string here, unlike the ID properties of
                    ' _FactionColors, which fall back to frmMain.dummyString.
                    Case Else
                        Return ""
                End Select
            End Get
        End Property


    End Structure

    Partial Public Structure _FactionColors

        ''' <summary>
        ''' Fields from here through FactionColorStatementCount are plain public storage. No
        ''' property in this file sets or reads them, so whatever code fills them must keep their
        ''' values consistent. Because _FactionColors is a structure, assigning it to another
        ''' variable copies these fields rather than sharing them.
        ''' </summary>
        Public PlayerPartyColor As String
        Public PlayerKingdomColor As String
        Public SwadiaColor As String
        Public VaegirsColor As String
        Public KhergitKhanateColor As String
        Public NordsColor As String
        Public RhodoksColor As String
        Public SarranidSultanateColor As String
        Public OutlawsColor As String
        Public DesertersColor As String
        Public ManhuntersColor As String
        Public FactionColorSaveCompatEnabled As Boolean
        Public okToEnableFactionColorSaveCompat As Boolean
        Public ColorChangeString As String
        Public FactionColorStatementCount As Integer

        ''' <summary>
        ''' Gives 5 for every listed label. There is no Case Else, so an unlisted label leaves the
        ''' Select without a Return. Visual Basic then ends the Get and returns the Integer default,
        ''' 0, instead of raising an error.
        ''' </summary>
        Public ReadOnly Property PlayerPartyColorField As Integer
            Get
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
        ''' Has three kinds of result: a numeric string for most mods, an empty string for the
        ''' Brytenwalda and Pendor labels, and frmMain.dummyString for a label that is not listed.
        ''' Worked example: with modType "WARBAND:  Custom Commander 1.326" the result is
        ''' "432345564227567630". That is the same string PlayerKingdomID returns for Native 1.143,
        ''' so Custom Commander's values are offset by one from Native's.
        ''' </summary>
        Public ReadOnly Property PlayerPartyID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567629"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567629"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567629"
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The three Brytenwalda labels are recognised but yield no ID. That is a
                        ' separate path from the unknown-label fallback at the end of this Select.
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567630"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567629"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567629"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567629"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The Pendor labels behave like Brytenwalda here: an empty string, not the
                        ' dummyString fallback.
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567629"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567629"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567628"
                    ' The fallback comes from a shared value on the main form, not a literal. Its
                    ' contents are whatever frmMain.dummyString holds at the time of the call.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same shape as PlayerPartyColorField: 5 for each listed label, and 0 by default when the
        ''' label matches no case.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColorField As Integer
            Get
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
        ''' For each mod that has IDs, this string's last digits are one past the PlayerPartyID
        ''' string for that mod. Native ends in 629 for the party and 630 for the kingdom, Custom
        ''' Commander in 630 and 631, and M&amp;B Native 1.011 in 628 and 629. A new mod added to
        ''' one of these tables needs a matching entry in the others.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567630"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567630"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567630"
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Empty for Brytenwalda, as in PlayerPartyID, so the same mods lack both
                        ' party and kingdom IDs.
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567631"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567630"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567630"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567630"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567630"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567630"
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native 1.011 is the only listed label whose kingdom ID ends in 629.
                        ' That matches the party ID most Warband labels use, so comparing IDs
                        ' alone cannot tell which mod produced them.
                        Return "432345564227567629"
                    Case Else
                        ' As with the party ID, an unlisted label returns frmMain.dummyString
                        ' rather than an empty string.
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Again 5 for every listed label, with no Case Else, so an unrecognised label yields 0.
        ''' </summary>
        Public ReadOnly Property SwadiaColorField As Integer
            Get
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
        ''' Continues the per-mod sequence started by PlayerPartyID and PlayerKingdomID. Native ends
        ''' in 631, Custom Commander in 632 and M&amp;B Native 1.011 in 630, each one past that
        ''' mod's kingdom ID.
        ''' </summary>
        Public ReadOnly Property SwadiaID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567631"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567631"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567631"
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The Brytenwalda and Pendor labels again return an empty string. Across
                        ' all three ID properties, those seven labels never get a numeric ID.
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567632"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567631"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567631"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567631"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567631"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567631"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567630"
                    ' An unlisted label falls back to frmMain.dummyString, matching the other two
                    ' ID properties of this structure.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
