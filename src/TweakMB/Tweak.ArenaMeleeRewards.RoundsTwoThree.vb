' Supplies fixed integer values for rounds two and three of the arena melee rewards, each exposed
' as a read-only property of the _ArenaMeleeRewards structure nested in Tweak. Every getter
' switches on the shared frmMain.modType string, so the value depends on which mod is selected
' when the property is read. The properties hold no state of their own and can be read in any
' order. Within one property, each of the seventeen listed mod strings returns the same number.
' Any other string falls out of the Select Case and yields Integer's default of 0.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _ArenaMeleeRewards
        ''' <summary>
        ''' Returns 12 for every listed mod. Each Case is an exact string comparison, so the doubled
        ''' spaces after the colon and before the parenthesised tag must be present in modType for a
        ''' case to match.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatField() As Integer
            Get
                ' frmMain.modType is read on every access, so changing the selected mod changes
                ' the result of the next read without resetting anything here.
                Select Case frmMain.modType
                    ' In this single-line Case form, a match returns at once, so the order of
                    ' cases does not affect the result. If a string were listed twice, only its
                    ' first Case could ever be reached.
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 12
                    Case "WF&S:  Native 1.143  (default)" : Return 12
                    Case "WF&S:  Native 1.138 - 1.139" : Return 12
                    ' When modType matches none of these strings, control leaves the Select
                    ' without a Return and the getter yields 0. Because every listed case returns
                    ' 12, a result of 0 here means modType was not one of the seventeen strings.
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 16 for each listed mod, 4 more than Round2ToDefeatField. A new mod must be added
        ''' here as well as in every sibling property, or this property alone will return 0 for it.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the same 16 as Round2ToDefeatIntroField for every listed mod. It is a separate
        ''' Select, so editing a case here leaves Round2ToDefeatIntroField unchanged.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The round-three properties follow the same pattern. This one returns 28 for each listed
        ''' mod and 0 for any other modType.
        ''' </summary>
        Public ReadOnly Property Round3RewardField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Brytenwalda 1.335" : Return 28
                    Case "WARBAND:  Brytenwalda 1.36" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28
                    Case "WF&S:  Native 1.143  (default)" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 20, the only round-three value here that differs from 28. For example, with
        ''' modType equal to the string on the line below, this property yields 20 while
        ''' Round3RewardField and both intro properties yield 28.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayAfterWinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 20
                    Case "WARBAND:  Native 1.134" : Return 20
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 20
                    Case "WARBAND:  Brytenwalda 1.332" : Return 20
                    Case "WARBAND:  Brytenwalda 1.335" : Return 20
                    Case "WARBAND:  Brytenwalda 1.36" : Return 20
                    Case "WARBAND:  Custom Commander 1.326" : Return 20
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 20
                    Case "WF&S:  Native 1.143  (default)" : Return 20
                    Case "WF&S:  Native 1.138 - 1.139" : Return 20
                    Case "M&B:  Native 1.011  (default)" : Return 20
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 28 for each listed mod, the same as Round3RewardField. An unlisted modType gives
        ''' 0, as in every other property in this structure.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Brytenwalda 1.335" : Return 28
                    Case "WARBAND:  Brytenwalda 1.36" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28
                    Case "WF&S:  Native 1.143  (default)" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 28 like Round3RewardDisplayIntroField, but as its own Select, so the two can be
        ''' set apart per mod without affecting each other.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Brytenwalda 1.335" : Return 28
                    Case "WARBAND:  Brytenwalda 1.36" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28
                    Case "WF&S:  Native 1.143  (default)" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139" : Return 28
                    ' Adding a mod means adding a Case with exactly the same string to all seven
                    ' properties in this structure. A mod that is missing from any one Select
                    ' returns 0 from that property with no error raised.
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
