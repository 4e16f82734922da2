' Translates the game-and-mod label held in frmMain.modType into fixed integers, one read-only
' property per setting, for an honor-quest peace value and for merchant armor and goods maximum,
' minimum and threshold values. Each getter runs a Select Case over exact label strings every time
' it is read, so results follow whatever modType holds at that moment, and modType must be set
' before any property is read. Labels not listed in a property fall out of the Select with no
' Return, so the getter yields Integer's default of 0. In every label listed for the merchant
' properties, Max is one above Min and Threshold is four below Min.
Imports System.ComponentModel

Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _HonorQuests
        ''' <summary>
        ''' Gives 11 for each of the seventeen labels listed below, with no per-mod variation, and 0
        ''' for any other label.
        ''' </summary>
        Public ReadOnly Property MakePeaceField As Integer
            Get
                ' The label must match a Case string exactly, spacing included, so the double
                ' spaces after the colon and before "(default)" are significant.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                            "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332",
                            "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36",
                            "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40",
                            "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41",
                            "WF&S:  Native 1.143  (default)",
                            "WF&S:  Native 1.138 - 1.139",
                            "M&B:  Native 1.011  (default)"
                        ' This is the only Return, so an unrecognised modType ends the getter and
                        ' produces 0 rather than raising an error.
                        Return 11
                End Select
            End Get
        End Property

    End Structure
    Partial Structure _Merchants
        Dim ArmorMax, ArmorMin, ArmorThreshold, GoodsMax, GoodsMin, GoodsThreshold, HorseMax, HorseMin, HorseThreshold, WeaponsMax, WeaponsMin, WeaponsThreshold As String
        ''' <summary>
        ''' The armor maximum ranges from 56 for the M&amp;B label up to 125 for the WF&amp;S 1.143
        ''' label, and most Warband labels get 74.
        ''' </summary>
        Public ReadOnly Property ArmorMaxField As Integer
            Get
                ' Native 1.143 and the Brytenwalda 1.335 and 1.36 labels sit in separate Case
                ' blocks yet share 73, so changing one block does not change the other.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 73
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 74
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 73
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40",
                            "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        Return 74
                    ' WF&S Native 1.143 is the outlier at 125, while WF&S 1.138 - 1.139 keeps the
                    ' common Warband value of 74.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 125
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 74
                    Case "M&B:  Native 1.011  (default)"
                        Return 56
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each value here is exactly one less than ArmorMaxField for the same label, for example
        ''' 73 → 72 for Native 1.143 and 125 → 124 for WF&amp;S 1.143, so the two getters must be
        ''' edited together to keep that gap.
        ''' </summary>
        Public ReadOnly Property ArmorMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 72
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 73
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 72
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40",
                            "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        Return 73
                    Case "WF&S:  Native 1.143  (default)"
                        Return 124
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 73
                    ' The M&B label gives 55, one below its ArmorMaxField of 56.
                    Case "M&B:  Native 1.011  (default)"
                        Return 55
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each value is four below ArmorMinField for the same label: 72 → 68, 73 → 69, 124 → 120
        ''' and 55 → 51.
        ''' </summary>
        Public ReadOnly Property ArmorThresholdField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 68
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 69
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 68
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40",
                            "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        Return 69
                    Case "WF&S:  Native 1.143  (default)"
                        Return 120
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 69
                    Case "M&B:  Native 1.011  (default)"
                        Return 51
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the armor getters, the goods getters give the four Prophesy of Pendor labels
        ''' their own block (140), separate from the Custom Commander, Diplomacy and Floris labels
        ''' (133).
        ''' </summary>
        Public ReadOnly Property GoodsMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 and Brytenwalda 1.335/1.36 get 245 here, far above the 133
                        ' of Native 1.134, so the goods values differ more between labels than the
                        ' armor values do.
                        Return 245
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 133
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 245
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40"
                        Return 133
                    ' Moving a Pendor label into the 133 block would silently give it the
                    ' Diplomacy/Floris values in all three goods getters, since each getter keeps
                    ' its own grouping.
                    Case "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        Return 140
                    Case "WF&S:  Native 1.143  (default)"
                        ' 282 is the largest value in the file.
                        Return 282
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 133
                    Case "M&B:  Native 1.011  (default)"
                        Return 123
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Goods minimum follows the same label grouping as GoodsMaxField and is one lower in each
        ''' case, for example 245 → 244 and 140 → 139.
        ''' </summary>
        Public ReadOnly Property GoodsMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 244
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 132
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 244
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40"
                        Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        Return 139
                    Case "WF&S:  Native 1.143  (default)"
                        Return 281
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 132
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B label gives 122, one below its GoodsMaxField of 123.
                        Return 122
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Goods threshold is four below GoodsMinField for each label: 244 → 240, 132 → 128, 139 →
        ''' 135, 281 → 277 and 122 → 118.
        ''' </summary>
        Public ReadOnly Property GoodsThresholdField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 240
                    Case "WARBAND:  Native 1.134",
                            "WARBAND:  1257 AD 0.95pre10",
                            "WARBAND:  Brytenwalda 1.332"
                        Return 128
                    Case "WARBAND:  Brytenwalda 1.335",
                            "WARBAND:  Brytenwalda 1.36"
                        Return 240
                    Case "WARBAND:  Custom Commander 1.326",
                            "WARBAND:  Diplomacy 3.3.2",
                            "WARBAND:  Floris Mod Pack 2.30",
                            "WARBAND:  Floris Mod Pack 2.40"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.204",
                            "WARBAND:  Prophesy of Pendor 3.205",
                            "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                            "WARBAND:  Prophesy of Pendor 3.41"
                        ' All four Pendor labels share 135, which keeps them four below their
                        ' GoodsMinField of 139.
                        Return 135
                    Case "WF&S:  Native 1.143  (default)"
                        Return 277
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 128
                    Case "M&B:  Native 1.011  (default)"
                        ' As in the other getters, a modType that matches none of these labels
                        ' returns 0 here.
                        Return 118
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
