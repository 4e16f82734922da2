' Maps the text of frmMain.modType, a module label such as "WARBAND:  Native 1.134", to fixed
' integer constants for skills, four trigger values and one troop. Each property is a read-only
' getter that reads frmMain.modType again on every call and picks its result with a Select Case
' over the same thirteen module labels. The value therefore follows whatever label is current when
' the property is read, not when the structure was created, and no structure field affects it. A
' label missing from a list falls through to a final Return of 0, so a new module must have its
' exact label added to every Select Case here, or its getters quietly yield 0.
Namespace MB_test
Partial Public Class EFC

#Region " Parts, Strings "

#Region " Skills "

    Partial Structure _Skills

        'skl_persuasion
        Public ReadOnly Property skl_persuasion() As Integer
            Get
                ' Each of the thirteen labels returns 5, so the result is 5 for any recognised
                ' module and 0 otherwise. Matching is on the full label text, including the
                ' doubled spaces and the "(default)" suffix, so a label written differently
                ' elsewhere stops matching here.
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
                End Select

                ' Reached only when modType equals none of the labels above, for example an empty
                ' or newly added module label.
                Return 0
            End Get
        End Property

        'skl_prisoner_management
        Public ReadOnly Property skl_prisoner_management() As Integer
            Get
                ' Same shape as skl_persuasion: 5 for every listed label and 0 for anything else.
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
                End Select

                Return 0
            End Get
        End Property

        'skl_leadership
        Public ReadOnly Property skl_leadership() As Integer
            Get
                ' Same shape again: 5 for each of the thirteen labels, 0 otherwise.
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
                End Select

                Return 0
            End Get
        End Property

        'skl_trade
        Public ReadOnly Property skl_trade() As Integer
            Get
                ' Same shape again: 5 for each listed label, 0 when unmatched.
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
                End Select

                Return 0
            End Get
        End Property

    End Structure

#End Region

#Region " Triggers "

    ''' <summary>
    ''' Holds no data of its own. Each property builds its result as a sum of powers of two for the
    ''' current module, so the set bits differ per label.
    ''' </summary>
    Structure _Triggers
        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or event, and
        ''' properties do not count. This otherwise unused Boolean is what lets the structure
        ''' compile.
        ''' </summary>
        Dim filler As Boolean

        Public ReadOnly Property Goods() As Integer
            Get
                ' The ^ operator yields a Double, which is converted to Integer on return. Every
                ' sum here is a whole number far inside Integer range, so the conversion never
                ' rounds or overflows.
                Select Case frmMain.modType
                    ' 2^8 - 4 = 256 - 4 = 252, which sets bits 2 through 7 (128+64+32+16+8+4).
                    Case "WARBAND:  Native 1.143  (default)" : Return 2 ^ 8 - 4
                    ' 2^7 + 2^4 - 4 = 128 + 16 - 4 = 140. The subtraction borrows from bit 4, so
                    ' the bits actually set are 7, 3 and 2 (128+8+4), not bit 4. The same value is
                    ' used by the WF&S label.
                    Case "WARBAND:  Native 1.134" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2 ^ 7 + 2 ^ 4 - 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2 ^ 7 + 2 ^ 4 - 4
                    ' 128 + 16 + 2 + 1 = 147, shared by the three Prophesy of Pendor labels.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2 ^ 7 + 2 ^ 4 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2 ^ 7 + 2 ^ 4 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2 ^ 7 + 2 ^ 4 + 2 ^ 1 + 2 ^ 0
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2 ^ 7 + 2 ^ 4 - 4
                    ' 128 + 2 = 130 for the M&B label.
                    Case "M&B:  Native 1.011  (default)" : Return 2 ^ 7 + 2 ^ 1
                End Select

                ' An unmatched label yields 0, with no bits set.
                Return 0
            End Get
        End Property

        Public ReadOnly Property Armor() As Integer
            Get
                ' Same label list as Goods, but the values split into four groups: Native 1.143,
                ' the other Warband labels with WF&S, Prophesy of Pendor, and M&B.
                Select Case frmMain.modType
                    ' 64 + 16 = 80 for Native 1.143 only. The other Warband labels and WF&S add
                    ' 2^1, giving 82.
                    Case "WARBAND:  Native 1.143  (default)" : Return 2 ^ 6 + 2 ^ 4
                    Case "WARBAND:  Native 1.134" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  Custom Commander 1.326" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    ' 128+32+16+4+2+1 = 183 for the three Prophesy of Pendor labels.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2 ^ 7 + 2 ^ 5 + 2 ^ 4 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2 ^ 7 + 2 ^ 5 + 2 ^ 4 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2 ^ 7 + 2 ^ 5 + 2 ^ 4 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 1
                    ' The M&B label returns only bit 6, which is 64.
                    Case "M&B:  Native 1.011  (default)" : Return 2 ^ 6
                End Select

                Return 0
            End Get
        End Property

        Public ReadOnly Property Weapons() As Integer
            Get
                Select Case frmMain.modType
                    ' 64+32+8+4+2 = 110 for Native 1.143. Every other Warband label and WF&S gets
                    ' 64+32+16 = 112.
                    Case "WARBAND:  Native 1.143  (default)" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1
                    Case "WARBAND:  Native 1.134" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2 ^ 6 + 2 ^ 5 + 2 ^ 4
                    ' 64+16+8+1 = 89 for the M&B label.
                    Case "M&B:  Native 1.011  (default)" : Return 2 ^ 6 + 2 ^ 4 + 2 ^ 3 + 2 ^ 0
                End Select

                Return 0
            End Get
        End Property

        Public ReadOnly Property Horse() As Integer
            Get
                Select Case frmMain.modType
                    ' 32+16+8+4+2 = 62 for Native 1.143. All the other Warband labels and WF&S add
                    ' 2^0, giving 63.
                    Case "WARBAND:  Native 1.143  (default)" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1
                    Case "WARBAND:  Native 1.134" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Custom Commander 1.326" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2 ^ 5 + 2 ^ 4 + 2 ^ 3 + 2 ^ 2 + 2 ^ 1 + 2 ^ 0
                    ' 32+16 = 48 for the M&B label.
                    Case "M&B:  Native 1.011  (default)" : Return 2 ^ 5 + 2 ^ 4
                End Select

                ' 0 for any label not listed above.
                Return 0
            End Get
        End Property

    End Structure

#End Region

#Region " Troops "

    Structure _Troops
        ''' <summary>
        ''' Present for the same reason as in _Triggers: the structure needs an instance field to
        ''' compile, and this one is never read.
        ''' </summary>
        Dim filler As Boolean

        'trp_cattle
        Public ReadOnly Property trp_cattle() As Integer
            Get
                ' Every Warband and WF&S label returns -1. Only the M&B label gives a non-negative
                ' value.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    ' 2 * 3 = 6.
                    Case "M&B:  Native 1.011  (default)" : Return 2 * 3
                End Select

                ' An unrecognised module gets 0 here, not the -1 shared by the Warband and WF&S
                ' labels.
                Return 0
            End Get
        End Property

    End Structure

#End Region

#End Region

End Class
End Namespace
