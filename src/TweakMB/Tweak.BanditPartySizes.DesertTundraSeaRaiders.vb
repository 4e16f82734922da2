' Returns a hard-coded integer for the mod label currently held in frmMain.modType; each read-only
' property runs its own Select Case over that label. Nothing is cached, so every read re-checks
' the label selected at that moment, and changing the selection changes every result at once. The
' properties share no state besides that label and can be read in any order. A label that matches
' no Case makes a property return 0, because a Get that ends without Return yields Integer's
' default value.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _BanditPartySizes
        ''' <summary>
        ''' Returns 8 for fourteen labels and 12 for the other three; the matching Max property
        ''' returns exactly one more for every label (8 pairs with 9, 12 with 13). Keep that pairing
        ''' when adding a label.
        ''' </summary>
        Public ReadOnly Property DesertBanditsMinField() As Integer
            Get
                ' The label must equal a Case string exactly, including the double spaces after
                ' the colon and before "(default)"; any other spacing falls through every Case and
                ' the property returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    ' These three consecutive labels are the only ones with a different value, and
                    ' they keep that grouping in all six Min/Max properties.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors DesertBanditsMinField label for label, each value one higher: 9 for most labels,
        ''' 13 for the three that return 12 there. A new label has to be added to both properties,
        ''' or one returns 0 while the other does not.
        ''' </summary>
        Public ReadOnly Property DesertBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as the desert pair, 8 for most labels and 12 for the three grouped labels;
        ''' the values match the desert ones for every label, so editing one set without the other
        ''' makes them diverge.
        ''' </summary>
        Public ReadOnly Property TundraBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Pairs with TundraBanditsMinField; every value is one above it, 9 in general and 13 for
        ''' the grouped labels.
        ''' </summary>
        Public ReadOnly Property TundraBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Third copy of the same 8/12 table, with the labels in the same order as the other
        ''' properties, so the tables line up when compared side by side.
        ''' </summary>
        Public ReadOnly Property SeaRaidersBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Pairs with SeaRaidersBanditsMinField and returns 9 or 13 by the same one-higher rule.
        ''' </summary>
        Public ReadOnly Property SeaRaidersBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the six Min/Max properties, no shared rule holds here: values run from 110 for
        ''' the last label up to 320, and 247 is returned by nine of the seventeen labels. It has no
        ''' Min/Max partner.
        ''' </summary>
        Public ReadOnly Property LootersPartiesField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 247
                    Case "WARBAND:  Native 1.134" : Return 247
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 247
                    Case "WARBAND:  Brytenwalda 1.332" : Return 302
                    Case "WARBAND:  Brytenwalda 1.335" : Return 302
                    Case "WARBAND:  Brytenwalda 1.36" : Return 302
                    ' This label and the next Case but one share 301, one below the 302 of the
                    ' three labels above, so the grouping used by the Min/Max properties does not
                    ' carry over to this table.
                    Case "WARBAND:  Custom Commander 1.326" : Return 301
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 247
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 301
                    ' Returns 320 while the label just above, which differs only in its version
                    ' number, returns 301; this is one of two places in this table where versions
                    ' with the same name get different values.
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 320
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 247
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 247
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 247
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 247
                    ' The two labels with this prefix return 170 and 247, so they cannot be
                    ' collapsed into one Case.
                    Case "WF&S:  Native 1.143  (default)" : Return 170
                    Case "WF&S:  Native 1.138 - 1.139" : Return 247
                    ' The only label with this prefix returns 110, the smallest value in this
                    ' table, even though it gets the common 8 and 9 in the six properties above.
                    Case "M&B:  Native 1.011  (default)" : Return 110
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
