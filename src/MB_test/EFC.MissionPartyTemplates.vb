' Maps the current mod selection, read from frmMain.modType on every property access, to integer
' ids for mission templates and party templates. Each read-only property is a Select Case over the
' same fixed list of selection strings, so supporting a new selection means adding a matching Case
' line to every property. A matched string returns a hard-coded id, and some selections return -1
' instead. A string that matches no Case reaches the empty Case Else and leaves the getter without
' a Return, so Visual Basic hands back the Integer default of 0. Nothing is cached, so results
' follow modType as soon as it changes.
Namespace MB_test
Partial Public Class EFC

    Partial Structure _Mission_Templates
        ''' <summary>
        ''' Returns 32 for twelve of the thirteen listed selections and -1 for the remaining one.
        ''' For example, with modType set to the first listed string, the getter returns 32.
        ''' </summary>
        ReadOnly Property mst_village_raid() As Integer
            Get
                ' Each Case is a plain string equality test, so the labels must match modType
                ' exactly, including the double spaces after each colon and before "(default)". A
                ' near miss falls through to Case Else.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 32
                    Case Is = "WARBAND:  Native 1.134" : Return 32
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 32
                    ' This selection returns -1 explicitly rather than falling through, so a
                    ' caller can tell it apart from an unrecognised selection, which yields 0.
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return -1
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                    Case Is = "M&B:  Native 1.011  (default)" : Return 32
                    ' Nothing is returned on this path, so the property ends and yields 0, the
                    ' default value of its Integer return type.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Has exactly the same table as mst_village_raid: 32 everywhere except -1 for the same
        ''' single selection. Keeping the two aligned means editing both.
        ''' </summary>
        ReadOnly Property mst_village_raid_2() As Integer
            Get
                ' Uses the same exact string matching and the same 0 fallthrough for unknown
                ' selections as mst_village_raid.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 32
                    Case Is = "WARBAND:  Native 1.134" : Return 32
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return -1
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                    Case Is = "M&B:  Native 1.011  (default)" : Return 32
                    Case Else
                End Select
            End Get
        End Property

    End Structure
    ''' <summary>
    ''' Holds party template ids, each computed from frmMain.modType at the moment it is read. The
    ''' structure stores no data of its own apart from filler.
    ''' </summary>
    Structure _Party_Templates
        ''' <summary>
        ''' A Visual Basic Structure must declare at least one instance field or event, and
        ''' properties do not count. This unused field meets that rule so the structure compiles.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' Returns 15 for ten selections and -1 for the other three. pt_manhunters repeats this
        ''' table case for case.
        ''' </summary>
        ReadOnly Property pt_looters() As Integer
            Get
                ' An unmatched modType yields 0 here as well, so 15, -1 and 0 are the three
                ' possible results of this getter.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 15
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    ' This Case and the next two return -1, setting these three selections apart
                    ' from both the shared id 15 and the 0 of an unmatched string.
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the same values as pt_looters for every selection, so a change to one table
        ''' should be checked against the other.
        ''' </summary>
        ReadOnly Property pt_manhunters() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 15
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 15 for nine selections, 18 for one and -1 for three. pt_mountain_bandits and
        ''' pt_sea_raiders have this same layout.
        ''' </summary>
        ReadOnly Property pt_steppe_bandits() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    ' Only this selection rises above 15 here. It is not a uniform offset, because
                    ' pt_forest_bandits gives 21 for the same selection.
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same layout as pt_steppe_bandits, except that the one diverging selection returns 21
        ''' instead of 18.
        ''' </summary>
        ReadOnly Property pt_forest_bandits() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    ' For this selection the bandit ids run 18, 21, 18, 18, 18, 18 in property
                    ' order, from steppe through desert.
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Identical, case for case, to pt_steppe_bandits: 18 for one selection, -1 for three, and
        ''' 15 otherwise.
        ''' </summary>
        ReadOnly Property pt_mountain_bandits() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Identical, case for case, to pt_steppe_bandits and pt_mountain_bandits.
        ''' </summary>
        ReadOnly Property pt_sea_raiders() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the bandit properties above it, this one returns 15 for the three selections that
        ''' give -1 elsewhere. Only one selection differs, at 18.
        ''' </summary>
        ReadOnly Property pt_taiga_bandits() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    ' This Case and the next two return 15 here, whereas pt_looters through
                    ' pt_sea_raiders return -1 for the same three strings.
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 15
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same table as pt_taiga_bandits: 18 for one selection and 15 for every other listed
        ''' selection.
        ''' </summary>
        ReadOnly Property pt_desert_bandits() As Integer
            Get
                ' Only strings absent from the list fall through to 0, because every listed
                ' selection returns a positive id here.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 15
                    Case Is = "WARBAND:  Native 1.134" : Return 15
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 15
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 15
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 15
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)" : Return 15
                    Case Is = "M&B:  Native 1.011  (default)" : Return 15
                    Case Else
                End Select
            End Get
        End Property
    End Structure
    Partial Structure _Presentations
        ''' <summary>
        ''' Gives this structure the instance field that Visual Basic requires of every Structure,
        ''' since it declares no other members here.
        ''' </summary>
        Private filler As Boolean
    End Structure
End Class
End Namespace
