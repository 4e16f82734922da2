' Supplies per-mod integer values for enterprise initial costs and operating expenses. Each
' read-only property in this part of the _EnterpriseDetails structure reads the mod label held in
' frmMain.modType and returns the matching number from its own Select Case table. Nothing is
' stored here, and every read checks the label again, so changing the selected mod changes the
' next result without any reset. All ten tables list the same thirteen labels in the same order,
' so supporting another mod means adding a case to every property. A label outside the list yields
' the Integer default of 0, while the M&B Native label yields -1.
Namespace MB_test
Partial Public Class Tweak

#Region "Datatypes"

    Partial Public Structure _EnterpriseDetails

        ''' <summary>
        ''' Initial cost for the velvet weavery. Despite the Field suffix there is no backing field,
        ''' so nothing is cached between reads and each Get repeats the lookup.
        ''' </summary>
        Public ReadOnly Property WeaveryVelvetInitialCostField As Integer
            Get
                ' The match is on the exact label text, including the two spaces after each colon
                ' and before "(default)". A label that differs by a single space skips every case
                ' and ends in Case Else.
                Select Case frmMain.modType
                    ' Native 1.143 is 25 higher than Native 1.134 here (1066 versus 1041). The
                    ' same +25 gap appears in the wool, linen, tannery, oil press, ironworks and
                    ' velvet overhead tables. In the bakery, brewery and wine press tables the two
                    ' Native labels are equal.
                    Case "WARBAND:  Native 1.143  (default)" : Return 1066
                    Case "WARBAND:  Native 1.134" : Return 1041
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1041
                    ' Brytenwalda is 55 above the Native 1.134 value in every table of this
                    ' structure, for example 1041 + 55 = 1096 here and 166 + 55 = 221 for the
                    ' bakery.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1096
                    Case "WARBAND:  Custom Commander 1.326" : Return 1041
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1041
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1041
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1041
                    ' The three Prophesy of Pendor labels share one value, 5 above Native 1.134
                    ' (1041 + 5 = 1046). That +5 offset holds in every table below.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1046
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1046
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1046
                    ' The WF&S label returns the Native 1.134 number in every table, never the
                    ' Native 1.143 one.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1041
                    ' The M&B Native label returns -1 in all ten properties, which keeps it
                    ' distinct from an unlisted label, which yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' No Return runs on this path, so the getter ends with the Integer default of
                    ' 0. That applies to any label not listed above, including an empty one.
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        ' Initial Cost: Weavery -> Wool 
        Public ReadOnly Property WeaveryWoolInitialCostField As Integer
            Get
                ' Wool initial cost uses the same layout, and each value sits 355 below the velvet
                ' initial cost for the same label. For example, 1041 - 355 = 686 and 1066 - 355 =
                ' 711.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 711
                    Case "WARBAND:  Native 1.134" : Return 686
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 686
                    Case "WARBAND:  Brytenwalda 1.332" : Return 741
                    Case "WARBAND:  Custom Commander 1.326" : Return 686
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 686
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 686
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 686
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 691
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 686
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        ' Initial Cost: Weavery -> Linen 
        Public ReadOnly Property WeaveryLinenInitialCostField As Integer
            Get
                ' Linen is 90 above wool for every label (686 + 90 = 776, 711 + 90 = 801), so the
                ' 25-point gap between the two Native Warband labels carries over unchanged.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 801
                    Case "WARBAND:  Native 1.134" : Return 776
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 776
                    Case "WARBAND:  Brytenwalda 1.332" : Return 831
                    Case "WARBAND:  Custom Commander 1.326" : Return 776
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 776
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 776
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 776
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 781
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 781
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 781
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 776
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Bakery 
        Public ReadOnly Property BakeryOverheadField As Integer
            Get
                ' Bakery overhead is one of the tables where both Native labels return 166. Here
                ' Brytenwalda and Pendor are the only labels that differ from the common value.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 166
                    Case "WARBAND:  Native 1.134" : Return 166
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 166
                    Case "WARBAND:  Brytenwalda 1.332" : Return 221
                    Case "WARBAND:  Custom Commander 1.326" : Return 166
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 166
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 166
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 166
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 171
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 171
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 171
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 166
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Brewery 
        Public ReadOnly Property BreweryOverheadField As Integer
            Get
                ' Brewery follows the bakery pattern exactly, 60 higher for each label: 166 + 60 =
                ' 226, 221 + 60 = 281, 171 + 60 = 231.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 226
                    Case "WARBAND:  Native 1.134" : Return 226
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 226
                    Case "WARBAND:  Brytenwalda 1.332" : Return 281
                    Case "WARBAND:  Custom Commander 1.326" : Return 226
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 226
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 226
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 226
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 231
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 231
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 231
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 226
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Tannery 
        Public ReadOnly Property TanneryOverheadField As Integer
            Get
                ' Tannery brings back the 25-point split between Native 1.143 (551) and the 526
                ' that most other labels share.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 551
                    Case "WARBAND:  Native 1.134" : Return 526
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 526
                    Case "WARBAND:  Brytenwalda 1.332" : Return 581
                    Case "WARBAND:  Custom Commander 1.326" : Return 526
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 526
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 526
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 526
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 531
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 531
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 531
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 526
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Wine Press 
        Public ReadOnly Property WinePressOverheadField As Integer
            Get
                ' Wine press again gives both Native labels the same value. Each entry is 55 above
                ' the brewery entry for the same label (226 + 55 = 281, 231 + 55 = 286).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 281
                    Case "WARBAND:  Native 1.134" : Return 281
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 281
                    Case "WARBAND:  Brytenwalda 1.332" : Return 336
                    Case "WARBAND:  Custom Commander 1.326" : Return 281
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 281
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 281
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 281
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 286
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 281
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Oil Press 
        Public ReadOnly Property OilPressOverheadField As Integer
            Get
                ' Oil press values sit 80 above ironworks for each label (856 + 80 = 936, 881 + 80
                ' = 961, 861 + 80 = 941), and both tables keep the 25-point Native gap.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 961
                    Case "WARBAND:  Native 1.134" : Return 936
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 936
                    Case "WARBAND:  Brytenwalda 1.332" : Return 991
                    Case "WARBAND:  Custom Commander 1.326" : Return 936
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 936
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 936
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 936
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 941
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 941
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 941
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 936
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Ironworks 
        Public ReadOnly Property IronworksOverheadField As Integer
            Get
                ' Ironworks has the same label ordering and offsets as oil press: Brytenwalda +55
                ' and Pendor +5 over the Native 1.134 value of 856.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 881
                    Case "WARBAND:  Native 1.134" : Return 856
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 856
                    Case "WARBAND:  Brytenwalda 1.332" : Return 911
                    Case "WARBAND:  Custom Commander 1.326" : Return 856
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 856
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 856
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 856
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 861
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 861
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 861
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 856
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property

        'Operating Expenses: Weavery -> Velvet 
        Public ReadOnly Property WeaveryVelvetOverheadField As Integer
            Get
                ' Velvet overhead is 15 below the velvet initial cost for each label (1041 - 15 =
                ' 1026, 1066 - 15 = 1051, 1096 - 15 = 1081), so the two velvet tables move in step
                ' across every listed mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1051
                    Case "WARBAND:  Native 1.134" : Return 1026
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1026
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1081
                    Case "WARBAND:  Custom Commander 1.326" : Return 1026
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1026
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1026
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1026
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1031
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1031
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1031
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1026
                    ' The -1 here matches every other table, so the M&B label returns the same
                    ' marker from all ten properties.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                        ' Return value unchanged
                End Select
            End Get
        End Property
    End Structure

#End Region

End Class
End Namespace
