' Maps the mod chosen in the main form to fixed integer values: four skill values in _Skills and
' three trigger values in _Triggers. Each read-only property reads frmMain.modType on every call,
' compares it with a list of mod labels grouped as WARBAND, WF&S and M&B, and returns the number
' written for that label. Nothing is cached, so results always follow the current selection, and
' modType should hold one of the listed labels before any property is read. A label that matches
' no case leaves the Get without a Return, so Visual Basic yields Integer's default of 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Structure _Skills

        ' persuasion
        Public ReadOnly Property skl_persuasion() As Integer
            Get

                ' The Select Case compares the whole string, including the two spaces after the
                ' colon and the two before "(default)". A label that differs in any character, or
                ' a modType that was never set, falls through to End Select and the property
                ' returns 0 instead of 5.
                Select Case frmMain.modType

                    ' Every listed label in this property returns 5. The same set of labels
                    ' appears in the other skill properties, so a mod added here should also be
                    ' added to them to keep the four skill values consistent.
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

                    'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        ' WF&S labels carry their own prefix, so a Native version string under
                        ' WF&S never matches the WARBAND case with the same version number.
                        Return 5

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5

                    'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B entry is the last case; anything after it in the list would be
                        ' reached only by an exact match of its own label.
                        Return 5

                End Select
            End Get
        End Property

        ' prisoner management
        Public ReadOnly Property skl_prisoner_management() As Integer
            Get

                ' Uses the same lookup as skl_persuasion, with the same labels and the same value
                ' of 5 for each of them. An unmatched label returns 0.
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

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        Return 5

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        Return 5

                End Select
            End Get
        End Property

        ' leadership
        Public ReadOnly Property skl_leadership() As Integer
            Get

                ' Uses the same label list as the other skill properties and returns 5 for every
                ' listed mod, or 0 when modType matches none of them.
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

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        Return 5

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        Return 5

                End Select
            End Get
        End Property

        ' trade
        Public ReadOnly Property skl_trade() As Integer
            Get

                ' This is the last skill property and follows the same rule: 5 for each listed
                ' label, 0 for any other value of modType.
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

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        Return 5

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        Return 5

                End Select
            End Get
        End Property

    End Structure

    Partial Structure _Triggers

        Private filler As Boolean

        ' goods
        Public ReadOnly Property Goods() As Integer
            Get

                ' Unlike the skill values, trigger values differ between mods and between versions
                ' of the same mod. For example, Native 1.143 gives 252 while Native 1.134 gives
                ' 140. An unmatched label returns 0 here as well.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 and Brytenwalda 1.335 and 1.36 share 252. Native 1.134,
                        ' 1257 AD, Brytenwalda 1.332, Custom Commander, Diplomacy, both Floris
                        ' versions and WF&S Native 1.138 - 1.139 share 140.
                        Return 252

                    Case "WARBAND:  Native 1.134"
                        Return 140

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 140

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 140

                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Brytenwalda changes value between versions: 1.332 returns 140, but 1.335
                        ' and 1.36 return 252, matching Native 1.143.
                        Return 252

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 252

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 140

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 140

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 140

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 140

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' All four Prophesy of Pendor labels return 147, a value no other mod in
                        ' this property uses.
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 147

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        ' WF&S Native 1.143 returns 289, which differs from both the Warband
                        ' Native 1.143 value of 252 and the older WF&S value of 140.
                        Return 289

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 140

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B label returns 130, the smallest Goods value in the list.
                        Return 130

                End Select
            End Get
        End Property

        'armor
        Public ReadOnly Property Armor() As Integer
            Get

                ' Follows the Goods grouping with different numbers. For example, Native 1.143 and
                ' Brytenwalda 1.335 and 1.36 return 80, the 140-group mods return 82, and Pendor
                ' returns 183.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 returns 80 here, two less than the 82 returned for Native
                        ' 1.134.
                        Return 80

                    Case "WARBAND:  Native 1.134"
                        Return 82

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 82

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 82

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 80

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 80

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 82

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 82

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 82

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 82

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Each Pendor version returns 183, the largest Armor value in this list.
                        Return 183

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 183

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 183

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 183

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        ' WF&S Native 1.143 returns 132, while WF&S Native 1.138 - 1.139 returns
                        ' 82, the same as Warband Native 1.134.
                        Return 132

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 82

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B returns 64 here. If modType matches no label, the property returns
                        ' 0.
                        Return 64

                End Select
            End Get
        End Property


        ' weapons
        Public ReadOnly Property Weapons() As Integer
            Get

                ' The grouping here differs from Goods and Armor. Pendor joins the 112 group
                ' instead of having its own value, Native 1.143 returns 110, and Brytenwalda 1.335
                ' and 1.36 return 122 rather than following Native 1.143.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 110

                    Case "WARBAND:  Native 1.134"
                        Return 112

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 112

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 112

                    Case "WARBAND:  Brytenwalda 1.335"
                        ' For Brytenwalda, 1.332 returns 112 while 1.335 and 1.36 return 122, so
                        ' the version in the label decides the result.
                        Return 122

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 122

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 112

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 112

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 112

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 112

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Pendor returns 112 in this property, even though it has its own values
                        ' of 147 and 183 in Goods and Armor.
                        Return 112

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 112

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 112

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 112

                        'WF&S ------------------------------------------------------------

                    Case "WF&S:  Native 1.143  (default)"
                        ' WF&S Native 1.143 returns 237, the largest Weapons value in this list.
                        Return 237

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 112

                        'M&B --------------------------------------------------------------

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B returns 89. This is the last case, and any other value of modType
                        ' reaches End Select and returns 0.
                        Return 89

                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
