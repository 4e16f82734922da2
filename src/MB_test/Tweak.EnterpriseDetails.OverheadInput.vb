' Returns an integer constant for each enterprise setting, chosen by the game variant currently
' selected. Each read-only property looks up the current value of frmMain.modType in a fixed table
' of variant labels and returns the number listed for it. The structure holds no state and every
' read consults frmMain.modType afresh, so callers get values for whatever variant is selected at
' that moment and need no setup call. Every table keeps the same offsets from its Native 1.134
' value: Brytenwalda is 55 higher and the three Pendor entries are 5 higher. The M&B variant gives
' -1 in every property, and any unlisted label gives 0.
Imports System.ComponentModel, System.IO, System.Text, System.Text.RegularExpressions, System.Math

Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _EnterpriseDetails

        ''' <summary>
        ''' For every listed variant this is 10 above WeaveryWoolInputField. For example, it is 701
        ''' against 691 for Native 1.143, 676 against 666 for Native 1.134, and 731 against 721 for
        ''' Brytenwalda.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolOverheadField As Integer
            Get
                ' A case is chosen only when modType matches one of these labels, including the
                ' doubled spaces after the colon and before "(default)". A label that differs only
                ' in spacing falls through to the final Return.
                Select Case frmMain.modType

                    ' Native 1.143 is 25 above Native 1.134 here (701 against 676). The same +25
                    ' appears in the linen, tannery, oil press, ironworks, velvet and wool input
                    ' tables, but not in bakery, brewery or wine press.
                    Case "WARBAND:  Native 1.143  (default)" : Return 701
                    Case "WARBAND:  Native 1.134" : Return 676
                    ' 1257 AD, Custom Commander, Diplomacy and both Floris entries repeat the
                    ' Native 1.134 value in every property of this structure.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 676
                    Case "WARBAND:  Brytenwalda 1.332" : Return 731
                    Case "WARBAND:  Custom Commander 1.326" : Return 676
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 676
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 676
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 676
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 681
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 681
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 681

                    ' The WF&S variant also matches Native 1.134 in every table, so a change to
                    ' the 1.134 value usually needs the same change here.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 676

                    ' An explicit -1 lets callers tell this known variant apart from an
                    ' unrecognised label, which yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                ' Nothing converted to Integer is 0, so an unrecognised modType returns 0 instead
                ' of raising an error.
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' This table is the wool overhead table shifted up by 90 in every row. For example, 791
        ''' against 701 for Native 1.143 and 821 against 731 for Brytenwalda. The -1 for M&amp;B is
        ''' not shifted.
        ''' </summary>
        Public ReadOnly Property WeaveryLinenOverheadField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 791
                    Case "WARBAND:  Native 1.134" : Return 766
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 766
                    Case "WARBAND:  Brytenwalda 1.332" : Return 821
                    Case "WARBAND:  Custom Commander 1.326" : Return 766
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 766
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 766
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 766
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 771
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 771
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 771

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 766

                    ' Like every property here, this keeps -1 for M&B instead of applying the
                    ' offset.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Native 1.143 and Native 1.134 share 156 here, unlike the weavery tables. The only other
        ''' values are Brytenwalda at 156 + 55 = 211 and Pendor at 156 + 5 = 161.
        ''' </summary>
        Public ReadOnly Property BakeryInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 156
                    Case "WARBAND:  Native 1.134" : Return 156
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 156
                    Case "WARBAND:  Brytenwalda 1.332" : Return 211
                    Case "WARBAND:  Custom Commander 1.326" : Return 156
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 156
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 156
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 156
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 161
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 161
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 161

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 156

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                ' The same 0 fallback as above applies to unlisted labels.
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' In every listed WARBAND and WF&amp;S row this is 60 above BakeryInputField: 216 against
        ''' 156, 271 against 211, 221 against 161.
        ''' </summary>
        Public ReadOnly Property BreweryInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 216
                    Case "WARBAND:  Native 1.134" : Return 216
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 216
                    Case "WARBAND:  Brytenwalda 1.332" : Return 271
                    Case "WARBAND:  Custom Commander 1.326" : Return 216
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 216
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 216
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 216
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 221
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 221
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 221

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 216

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' This follows the +25 rule for Native 1.143 (541 = 516 + 25). Brytenwalda is 571 and
        ''' Pendor is 521.
        ''' </summary>
        Public ReadOnly Property TanneryInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 541
                    Case "WARBAND:  Native 1.134" : Return 516
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 516
                    Case "WARBAND:  Brytenwalda 1.332" : Return 571
                    Case "WARBAND:  Custom Commander 1.326" : Return 516
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 516
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 516
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 516
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 521
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 521
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 521

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 516

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' This has the same shape as the bakery table. Both Native Warband entries share 271,
        ''' Brytenwalda is 271 + 55 = 326 and Pendor is 276.
        ''' </summary>
        Public ReadOnly Property WinePressInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 271
                    Case "WARBAND:  Native 1.134" : Return 271
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 271
                    Case "WARBAND:  Brytenwalda 1.332" : Return 326
                    Case "WARBAND:  Custom Commander 1.326" : Return 271
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 271
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 271
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 271
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 276
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 276
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 276

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 271

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Native 1.143 is 926 + 25 = 951. The Brytenwalda and Pendor offsets give 981 and 931.
        ''' </summary>
        Public ReadOnly Property OilPressInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 951
                    Case "WARBAND:  Native 1.134" : Return 926
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 926
                    Case "WARBAND:  Brytenwalda 1.332" : Return 981
                    Case "WARBAND:  Custom Commander 1.326" : Return 926
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 926
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 926
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 926
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 931
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 931
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 931

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 926

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' The base is 846. Native 1.143 is 871, Brytenwalda is 901 and Pendor is 851, matching the
        ''' shared offsets.
        ''' </summary>
        Public ReadOnly Property IronworksInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 871
                    Case "WARBAND:  Native 1.134" : Return 846
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 846
                    Case "WARBAND:  Brytenwalda 1.332" : Return 901
                    Case "WARBAND:  Custom Commander 1.326" : Return 846
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 846
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 846
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 846
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 851
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 851
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 851

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 846

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' This is the only table with values above 1000, but it keeps the same offsets. The base
        ''' is 1016, with 1041 for Native 1.143, 1071 for Brytenwalda and 1021 for Pendor.
        ''' </summary>
        Public ReadOnly Property WeaveryVelvetInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 1041
                    Case "WARBAND:  Native 1.134" : Return 1016
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1016
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1071
                    Case "WARBAND:  Custom Commander 1.326" : Return 1016
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1016
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1016
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1016
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1021
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1021
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1021

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1016

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Each row is 10 below WeaveryWoolOverheadField, so the two properties need changing
        ''' together to keep that gap. For example, 666 against 676 for Native 1.134.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolInputField As Integer
            Get
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 691
                    Case "WARBAND:  Native 1.134" : Return 666
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 666
                    Case "WARBAND:  Brytenwalda 1.332" : Return 721
                    Case "WARBAND:  Custom Commander 1.326" : Return 666
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 666
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 666
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 666
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 671

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 666

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
                ' Like the other properties, this returns 0 when modType matches none of the
                ' labels above.
                Return Nothing
            End Get
        End Property

    End Structure

End Class
End Namespace
