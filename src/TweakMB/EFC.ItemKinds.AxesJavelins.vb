' Supplies, for a handful of bolt, throwing axe and javelin items, an integer value chosen by the
' currently selected mod type. Each read-only property reads frmMain.modType at call time and
' compares it with one identical list of seventeen mod labels. On a match it returns a fixed
' number. The structure stores nothing, so the result simply follows whatever modType holds when a
' property is read, and no call order is needed. For a label not in the list the getter leaves the
' Select without a Return, and Visual Basic then hands back the Integer default of 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Item_Kinds
        '
        ' Special One-off Item flags
        '
        ' Note: These are mod-specific "magic numbers" which I prefer
        ' to keep out of the main code itself, because it makes it
        ' easier (for me at least) to have these "central" definitions
        ' of their inner values.
        '
        Public ReadOnly Property itm_steel_bolts As Integer
            Get
                ' The whole string is compared, so a label must match exactly, including the two
                ' spaces after each colon and before "(default)"; the same label written with
                ' single spaces falls through to Case Else.
                Select Case frmMain.modType
                    ' This list of seventeen labels is repeated word for word in every property
                    ' here. To support another mod, its label has to be added to each list, or the
                    ' properties left untouched will give 0 for it.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' 27 is returned only by this property; every other item in this structure
                        ' returns 23 or 25.
                        Return 27
                    ' Case Else is empty, so control reaches End Get with no Return and the getter
                    ' yields 0 for any unlisted mod. Callers cannot tell "not supported" apart
                    ' from a real value of 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' First of three axe properties that all return 23 for the same set of mods, so a caller
        ''' cannot tell these items apart by the value alone.
        ''' </summary>
        Public ReadOnly Property itm_light_throwing_axes As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' Same value as the two other throwing axe properties below.
                        Return 23
                    ' An unlisted mod gives 0 here, just as in the bolts property.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same mod list and result as the light throwing axes property above.
        ''' </summary>
        Public ReadOnly Property itm_throwing_axes As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' 23 again; giving one mod a different value for this item alone would
                        ' mean moving its label into a separate Case in just this getter.
                        Return 23
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the three axe properties; it shares both the list and the value 23.
        ''' </summary>
        Public ReadOnly Property itm_heavy_throwing_axes As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' A mod outside the list gives 0 through the empty Case Else below.
                        Return 23
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Practice javelin, javelin and throwing spears form a second group, and each of them
        ''' returns 25 for the listed mods.
        ''' </summary>
        Public ReadOnly Property itm_practice_javelin As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' 25 here matches the two javelin-type properties that follow.
                        Return 25
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same mod list as the practice javelin, with the same result.
        ''' </summary>
        Public ReadOnly Property itm_javelin As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' 25 on a match; for an unlisted mod the getter falls through and returns
                        ' 0.
                        Return 25
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last property in the structure, and the third in the group that returns 25.
        ''' </summary>
        Public ReadOnly Property itm_throwing_spears As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                       "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                       "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                       "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                       "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                       "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                       "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                       "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                       "M&B:  Native 1.011  (default)"
                        ' As in every getter here, 25 comes back only for one of the seventeen
                        ' listed labels, and 0 for anything else.
                        Return 25
                    Case Else
                End Select
            End Get
        End Property

    End Structure


End Class
End Namespace
