Option Strict Off

Namespace TweakMB
Partial Public Class Tweak


    Partial Public Structure _TournamentBets
        ''' <summary>
        ''' Each property maps the selected game or mod to one position in the tournament betting
        ''' data. Every listed mod gives the same position, so the Case lines only decide which
        ''' selections are supported. Bet positions repeat every 20: Bet3 display is 51 and Bet4
        ''' display is 71, Bet3 minimum is 56 and Bet4 minimum is 76, Bet4 name is 61 and Bet5 name
        ''' is 81.
        ''' </summary>
        Public ReadOnly Property Bet3DisplayField() As Integer
            Get
                ' 0 is the result for any selection not listed below, including an empty one. No
                ' listed mod uses 0, so it marks an unsupported selection rather than a real
                ' position.
                Bet3DisplayField = 0
                ' The selection is read again on every call, so the result always follows the
                ' current choice in frmMain and nothing is cached here.
                Select Case frmMain.modType
                    ' Case strings must match modType as written, including the two spaces after
                    ' the colon and the spacing before "(default)". Any difference falls through
                    ' to 0.
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Native 1.134"
                        Bet3DisplayField = 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet3DisplayField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet3DisplayField = 51
                    Case "WF&S:  Native 1.143  (default)"
                        Bet3DisplayField = 51
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet3DisplayField = 51
                    Case "M&B:  Native 1.011  (default)"
                        Bet3DisplayField = 51
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Within a bet, the minimum sits 5 past the display position: 51 + 5 = 56.
        ''' </summary>
        Public ReadOnly Property Bet3MinimumNeededField() As Integer
            Get
                Bet3MinimumNeededField = 0
                ' A newly supported mod needs a Case in this property and in every other property
                ' of this structure. If one is left out, only that field returns 0 while the
                ' others still give positions.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Native 1.134"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet3MinimumNeededField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet3MinimumNeededField = 56
                    Case "WF&S:  Native 1.143  (default)"
                        Bet3MinimumNeededField = 56
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet3MinimumNeededField = 56
                    Case "M&B:  Native 1.011  (default)"
                        Bet3MinimumNeededField = 56
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Bet4's other fields are offsets from this name position: amount 61 + 9 = 70, display 61
        ''' + 10 = 71, minimum 61 + 15 = 76.
        ''' </summary>
        Public ReadOnly Property Bet4FieldnameField() As Integer
            Get
                Bet4FieldnameField = 0
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Native 1.134"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet4FieldnameField = 61
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet4FieldnameField = 61
                    Case "WF&S:  Native 1.143  (default)"
                        Bet4FieldnameField = 61
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet4FieldnameField = 61
                    Case "M&B:  Native 1.011  (default)"
                        Bet4FieldnameField = 61
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every listed mod, the amount is one position before the display: 70 against 71.
        ''' </summary>
        Public ReadOnly Property Bet4AmountField() As Integer
            Get
                Bet4AmountField = 0
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet4AmountField = 70
                    Case "WARBAND:  Native 1.134"
                        Bet4AmountField = 70
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet4AmountField = 70
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet4AmountField = 70
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet4AmountField = 70
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet4AmountField = 70
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet4AmountField = 70
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet4AmountField = 70
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet4AmountField = 70
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet4AmountField = 70
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet4AmountField = 70
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet4AmountField = 70
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet4AmountField = 70
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet4AmountField = 70
                    Case "WF&S:  Native 1.143  (default)"
                        Bet4AmountField = 70
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet4AmountField = 70
                    Case "M&B:  Native 1.011  (default)"
                        Bet4AmountField = 70
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is 20 past Bet3's display (51 + 20 = 71), the same spacing as between the two
        ''' minimums.
        ''' </summary>
        Public ReadOnly Property Bet4DisplayField() As Integer
            Get
                Bet4DisplayField = 0
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Native 1.134"
                        Bet4DisplayField = 71
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet4DisplayField = 71
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet4DisplayField = 71
                    Case "WF&S:  Native 1.143  (default)"
                        Bet4DisplayField = 71
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet4DisplayField = 71
                    Case "M&B:  Native 1.011  (default)"
                        Bet4DisplayField = 71
                End Select
            End Get
        End Property

        ''' <summary>
        ''' 76 is Bet3's minimum plus one bet stride (56 + 20), and 5 past this bet's display at 71,
        ''' the same layout Bet3 uses.
        ''' </summary>
        Public ReadOnly Property Bet4MinimumNeededField() As Integer
            Get
                Bet4MinimumNeededField = 0
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Native 1.134"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet4MinimumNeededField = 76
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet4MinimumNeededField = 76
                    Case "WF&S:  Native 1.143  (default)"
                        Bet4MinimumNeededField = 76
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet4MinimumNeededField = 76
                    Case "M&B:  Native 1.011  (default)"
                        Bet4MinimumNeededField = 76
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Bet5 starts one stride after Bet4's name position: 61 + 20 = 81. This structure gives
        ''' only the name position for Bet5 and no property for its other fields.
        ''' </summary>
        Public ReadOnly Property Bet5FieldnameField() As Integer
            Get
                Bet5FieldnameField = 0
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Native 1.134"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Brytenwalda 1.332"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Brytenwalda 1.335"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Brytenwalda 1.36"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Custom Commander 1.326"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Bet5FieldnameField = 81
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Bet5FieldnameField = 81
                    Case "WF&S:  Native 1.143  (default)"
                        Bet5FieldnameField = 81
                    Case "WF&S:  Native 1.138 - 1.139"
                        Bet5FieldnameField = 81
                    Case "M&B:  Native 1.011  (default)"
                        Bet5FieldnameField = 81
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
