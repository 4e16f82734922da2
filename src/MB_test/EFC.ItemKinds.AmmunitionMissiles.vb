' Maps the game or mod label currently held in frmMain.modType to a fixed integer for each of
' several arrow, throwing-dagger and dart entries inside the _Item_Kinds structure of EFC. Each
' read-only property runs a Select Case over the same thirteen label strings and returns one
' constant, and in every property here all thirteen labels give that property the same number. The
' lookup runs again on every read, so a change to modType shows up on the next access without any
' reset or refresh call. A label outside the list matches no Case, so the Get ends without a
' Return and the property yields Integer's default value of 0. No field of the structure is
' touched, so every instance of _Item_Kinds returns identical values.
Namespace MB_test
Partial Public Class EFC
#Region "Structure _Item_Kinds"
    Partial Public Structure _Item_Kinds
#Region "Ammunition and Missiles"
        ''' <summary>
        ''' Returns 27 for every listed label, the same number as the other three arrow properties
        ''' below, so the result alone cannot tell these entries apart.
        ''' </summary>
        Public ReadOnly Property itm_khergit_arrows() As Integer
            Get
                ' modType is read here on each call rather than stored in the structure. For
                ' example, "WARBAND:  Diplomacy 3.3.2" matches the sixth Case and gives 27, while
                ' "WARBAND: Diplomacy 3.3.2" with a single space matches nothing and gives 0.
                Select Case frmMain.modType
                    ' Case labels must match the modType text exactly, including the two spaces
                    ' after the colon and the two before "(default)". Cases are tested top to
                    ' bottom and the first match returns at once.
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
                    ' There is no Case Else after this line, so an unrecognised label drops out of
                    ' the Select and the property returns 0 instead of raising an error.
                    Case "M&B:  Native 1.011  (default)" : Return 27
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for each of the thirteen labels, the same as itm_khergit_arrows.
        ''' </summary>
        Public ReadOnly Property itm_barbed_arrows() As Integer
            Get
                ' To support a new label, add a Case line here and in every other property of this
                ' structure. Any property that lacks it reports 0 for that label while the others
                ' still report their constants.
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
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every listed label, like the other arrow properties in this region.
        ''' </summary>
        Public ReadOnly Property itm_bodkin_arrows() As Integer
            Get
                ' Same thirteen-label lookup as above. An empty or unmatched modType falls through
                ' to 0.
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
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every listed label, so this entry is indistinguishable by value from the
        ''' other arrow properties.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows_2() As Integer
            Get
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
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for every listed label, a different constant from the arrow group's 27. All
        ''' four throwing-dagger properties share this 23.
        ''' </summary>
        Public ReadOnly Property itm_tutorial_throwing_daggers() As Integer
            Get
                ' A matched label returns 23 immediately. With an unmatched label, callers get 0
                ' here and 27 from the arrow properties' fall-through... no: they also get 0,
                ' because every property falls through the same way.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for each of the thirteen labels, identical to itm_tutorial_throwing_daggers.
        ''' </summary>
        Public ReadOnly Property itm_practice_throwing_daggers() As Integer
            Get
                ' Every Case returns the same 23, so which label matched has no effect on the
                ' result. It only decides between 23 and the 0 fallback.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The "_100_amount" suffix does not change the result. For every listed label it returns
        ''' 23, the same as the other dagger properties.
        ''' </summary>
        Public ReadOnly Property itm_practice_throwing_daggers_100_amount() As Integer
            Get
                ' A worked case: with "M&B:  Native 1.011  (default)" the thirteenth Case matches
                ' and 23 is returned. With an empty modType no Case matches and the result is 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for every listed label, completing the group of four dagger properties that
        ''' share this value.
        ''' </summary>
        Public ReadOnly Property itm_throwing_daggers() As Integer
            Get
                ' Same lookup pattern. Editing one label string here without editing the matching
                ' strings elsewhere makes this property alone return 0 for that mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for every listed label, a third constant distinct from the arrows' 27 and the
        ''' daggers' 23.
        ''' </summary>
        Public ReadOnly Property itm_darts() As Integer
            Get
                ' A matched label returns 25. An unmatched one returns 0, which a caller cannot
                ' tell apart from a real entry unless it treats 0 as "not found".
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 25
                    Case "M&B:  Native 1.011  (default)" : Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for each of the thirteen labels, the same as itm_darts.
        ''' </summary>
        Public ReadOnly Property itm_war_darts() As Integer
            Get
                ' This is the last lookup in the region and follows the same rules: exact string
                ' match on modType, first matching Case wins, and 0 when nothing matches.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 25
                    ' Last Case of the region. A new label added above End Select needs the same
                    ' treatment in all ten properties of this structure to keep their values
                    ' consistent.
                    Case "M&B:  Native 1.011  (default)" : Return 25
                End Select
            End Get
        End Property

#End Region


    End Structure
#End Region

End Class
End Namespace
