' Maps the mod type currently held in frmMain.modType to fixed integer values for a set of faction
' and item-kind properties. Each read-only property runs its own Select Case over the same
' thirteen mod strings, and within a property every listed string gives the same number: 5 for the
' faction properties and 27 for the item-kind properties. Nothing is cached, so every read
' reflects whatever modType holds at that moment. A string outside the list reaches the empty Case
' Else, and the getter ends without a Return, which in Visual Basic yields the Integer default of
' 0.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Factions
        ''' <summary>
        ''' Returns 5 for each of the thirteen listed mod strings. For example, if modType holds the
        ''' first listed string, the first Case matches and the getter returns 5 without testing the
        ''' rest.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_4 As Integer
            Get
                ' Each Case compares the whole string for equality, so modType must match the
                ' literal exactly, including the doubled spaces after the colon and before the
                ' parenthesised tag. A near-miss falls through to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    ' The empty Case Else leaves the getter without a Return, so the property
                    ' gives 0 for any mod string not listed above, including an empty modType.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same table as fac_kingdom_4 and gives the same value, 5, for every listed mod,
        ''' so for a listed mod the two properties cannot be told apart by their results.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_5 As Integer
            Get
                ' The same exact-match rule applies: a listed mod returns 5, and any other string
                ' falls through and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Like the other kingdom properties, this returns 5 for each listed mod and 0 otherwise.
        ''' Changing the value for one mod means editing only that mod's Case line here.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_6 As Integer
            Get
                ' The Case order has no effect on the result, because every branch returns the
                ' same constant.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 5 for each listed mod, the same value as the kingdom properties. Callers get no
        ''' separate number for this faction under any listed mod.
        ''' </summary>
        Public ReadOnly Property fac_manhunters As Integer
            Get
                ' A mod string added to one property's Case list is not seen by the others, so a
                ' new mod has to be added to each property separately, or those properties will
                ' give 0 for it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 5 for every listed mod and 0 for any unlisted string, the same behaviour as the
        ''' other faction properties.
        ''' </summary>
        Public ReadOnly Property fac_deserters As Integer
            Get
                ' As in the other getters, modType is read fresh on each access, so a change to
                ' frmMain.modType shows up on the next read.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    ' An unmatched string leaves the getter without returning, so the result is 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _Item_Kinds
        ''' <summary>
        ''' Visual Basic requires a structure to declare at least one instance field or event, and
        ''' this field meets that rule for _Item_Kinds. None of the properties shown read or write
        ''' it.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' Returns 27 for each of the thirteen listed mod strings and 0 for any other string, using
        ''' the same exact-match Select Case as the faction properties.
        ''' </summary>
        Public ReadOnly Property itm_tutorial_arrows As Integer
            Get
                ' If modType holds the last listed string, only the final Case matches, and the
                ' result is still 27.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                    ' Falling through here ends the getter with the Integer default of 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives the same value, 27, as itm_tutorial_arrows for every listed mod, so the two
        ''' properties return equal numbers under any listed mod.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows As Integer
            Get
                ' Exact string equality decides the branch: a listed mod returns 27, and anything
                ' else yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every listed mod, the same number as itm_practice_arrows, despite the
        ''' different name.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows_10_amount As Integer
            Get
                ' The thirteen Case strings here must be kept identical to those in the other
                ' properties, or the properties will disagree about which mods are known.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for each listed mod and 0 otherwise, matching itm_practice_arrows_10_amount
        ''' value for value.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows_100_amount As Integer
            Get
                ' Each access repeats the full string comparison, and the result depends only on
                ' modType at the time of the read.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every listed mod, the same value as the other item-kind properties. An
        ''' unlisted mod gives 0.
        ''' </summary>
        Public ReadOnly Property itm_arrows_Arrows As Integer
            Get
                ' If a mod needs a different value, only its own Case line in this property has to
                ' change, and the other properties are unaffected.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                    ' With no statement in Case Else, an unmatched modType makes this property
                    ' return 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
