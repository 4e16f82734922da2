' Maps the mod label held in frmMain.modType to one integer for each enterprise kind, through
' seven read-only properties: five for overheads and two for inputs. Each getter reads modType
' again on every call and runs a Select Case over the same seventeen labels, so nothing is cached
' and a new selection shows up on the next read. The M&B Native 1.011 label yields -1 in every
' property. A label that matches no Case falls out of the Select, and the getter returns 0, the
' default for Integer. Supporting another mod means adding a matching Case to all seven
' properties.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _EnterpriseDetails
        ''' <summary>
        ''' Oil press value for each mod. For every mod except M&amp;B Native 1.011, it is exactly
        ''' 80 above IronworksOverheadField and 90 below WeaveryVelvetOverheadField. For example,
        ''' Native 1.143 gives 881, 961 and 1051 for those three.
        ''' </summary>
        Public ReadOnly Property OilPressOverheadField As Integer
            Get
                ' The label must match in full, including the doubled spaces after the colon and
                ' the "(default)" suffix. Any other text skips every Case and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 961
                    ' Native 1.134 is 25 below Native 1.143 here (936 against 961), and the same
                    ' 25 gap holds in all five overhead properties. In the two input properties
                    ' these two labels return the same value.
                    Case "WARBAND:  Native 1.134"
                        Return 936
                    ' 1257 AD, Custom Commander, Diplomacy, both Floris labels and both WF&S
                    ' labels return the same value as Native 1.134 in every property of this
                    ' structure.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 936
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 991
                    ' Brytenwalda 1.335 and 1.36 return equal values in all seven properties. Here
                    ' 1.335 is 160 above 1.332 (1151 against 991).
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1151
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1151
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 936
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 936
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 936
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 936
                    ' Pendor 3.204, 3.205 and 3.3 - 3.301 share a value in every property. Pendor
                    ' 3.41 is 25 higher across the overhead properties (966 against 941 here) but
                    ' equal in the input properties.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 941
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 941
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 941
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 966
                    Case "WF&S:  Native 1.143  (default)"
                        Return 936
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 936
                    ' The original M&B label returns -1 in every property. This value differs both
                    ' from the positive values of the Warband and WF&S labels and from the 0 that
                    ' an unmatched label produces.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Ironworks value for each mod. It is 80 below OilPressOverheadField for every label
        ''' except M&amp;B Native 1.011, for example 856 against 936 for Native 1.134.
        ''' </summary>
        Public ReadOnly Property IronworksOverheadField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 881
                    Case "WARBAND:  Native 1.134"
                        Return 856
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 856
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 911
                    ' The Brytenwalda 1.332 to 1.335 step is 160 here (911 to 1071), the same as
                    ' in the oil press and velvet properties.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1071
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1071
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 856
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 856
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 856
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 856
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 861
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 861
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 861
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 886
                    Case "WF&S:  Native 1.143  (default)"
                        Return 856
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 856
                    ' Returns -1 for the M&B label, as in every other property.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Velvet weavery value for each mod. It is 90 above OilPressOverheadField for each
        ''' non-M&amp;B label (1051 against 961 for Native 1.143), but its gap to
        ''' WeaveryLinenOverheadField varies: 260 for Native 1.143 and 310 for Brytenwalda 1.335.
        ''' </summary>
        Public ReadOnly Property WeaveryVelvetOverheadField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1051
                    Case "WARBAND:  Native 1.134"
                        Return 1026
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1026
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1081
                    ' Brytenwalda 1.335 returns 1241, which is 160 above 1.332's 1081, matching
                    ' the step in the oil press and ironworks properties.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1241
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1241
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1026
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1026
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1026
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1026
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1031
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1031
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1031
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1056
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1026
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1026
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Wool weavery value for each mod. It is 90 below WeaveryLinenOverheadField for each
        ''' non-M&amp;B label, for example 701 against 791 for Native 1.143.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolOverheadField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 701
                    Case "WARBAND:  Native 1.134"
                        Return 676
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 676
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 731
                    ' Here the Brytenwalda 1.332 to 1.335 step is 110 (731 to 841), not the 160
                    ' seen in the oil press, ironworks and velvet properties. It cannot be derived
                    ' from those properties.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 841
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 841
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 676
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 676
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 676
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 676
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 681
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 681
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 681
                    ' Pendor 3.41 keeps the 25 offset over the other Pendor labels (706 against
                    ' 681).
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 706
                    Case "WF&S:  Native 1.143  (default)"
                        Return 676
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 676
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Linen weavery value for each mod. It keeps the 90 gap above WeaveryWoolOverheadField and
        ''' has the same 110 Brytenwalda 1.332 to 1.335 step (821 to 931).
        ''' </summary>
        Public ReadOnly Property WeaveryLinenOverheadField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 791
                    Case "WARBAND:  Native 1.134"
                        Return 766
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 766
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 821
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 931
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 931
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 766
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 766
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 766
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 766
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 771
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 771
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 771
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 796
                    Case "WF&S:  Native 1.143  (default)"
                        Return 766
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 766
                    ' Returns -1 for the M&B label.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Bakery input value for each mod. It is 60 below BreweryInputField for every label except
        ''' M&amp;B Native 1.011, for example 156 against 216. Unlike the overhead properties, it
        ''' does not separate Native 1.143 from Native 1.134.
        ''' </summary>
        Public ReadOnly Property BakeryInputField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 156
                    Case "WARBAND:  Native 1.134"
                        Return 156
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 156
                    ' Brytenwalda 1.332 is 55 above the Native value here (211 against 156), the
                    ' same step as in BreweryInputField (271 against 216). Version 1.335 adds
                    ' another 25, giving 236.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 211
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 236
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 236
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 156
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 156
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 156
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 156
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 161
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 161
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 161
                    ' Pendor 3.41 returns 161, like the other Pendor labels, so the +25 seen in
                    ' the overhead properties does not apply to inputs.
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 161
                    Case "WF&S:  Native 1.143  (default)"
                        Return 156
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 156
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Brewery input value for each mod. It is 60 above BakeryInputField across all non-M&amp;B
        ''' labels, for example 296 against 236 for both later Brytenwalda labels.
        ''' </summary>
        Public ReadOnly Property BreweryInputField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 216
                    Case "WARBAND:  Native 1.134"
                        Return 216
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 216
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 271
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 296
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 296
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 216
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 216
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 216
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 216
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 221
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 221
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 221
                    ' Pendor 3.41 shares 221 with the earlier Pendor labels, mirroring
                    ' BakeryInputField.
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 221
                    Case "WF&S:  Native 1.143  (default)"
                        Return 216
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 216
                    Case "M&B:  Native 1.011  (default)"
                        ' Returns -1 for the M&B label. Any unlisted label still ends with 0.
                        Return -1
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
