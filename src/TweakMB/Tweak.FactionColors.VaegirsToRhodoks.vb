' Maps the currently selected mod label, read from frmMain.modType, to per-faction lookup values
' for the faction color tweak, with properties for the Vaegirs, Khergit Khanate, Nords and
' Rhodoks. Each ColorField property yields an Integer and each ID property yields a String, both
' chosen by a Select Case over the same set of label literals. The structure holds no fields, so
' every read looks at frmMain.modType again and the values follow whatever label is selected at
' that moment. Six labels get an empty ID string, and a label outside the list gets
' frmMain.dummyString from the ID properties but 0 from the color field properties.
Namespace TweakMB
Partial Public Class Tweak

#Region "FactionColors"
    Partial Public Structure _FactionColors
        ''' <summary>
        ''' Returns 5 for every listed label. There is no Case Else, so for a label not in the list
        ''' the getter ends without a Return and Visual Basic hands back the Integer default of 0,
        ''' unlike the ID properties, which fall back to frmMain.dummyString.
        ''' </summary>
        Public ReadOnly Property VaegirsColorField As Integer
            Get
                ' A label matches only when it equals a literal exactly, including the doubled
                ' spaces after the colon and before "(default)". A label spelled with different
                ' spacing falls through to the no-match path.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns one of a few long numeric strings kept as text. For example, with the first
        ''' label selected the getter returns "432345564227567632", and most labels share that
        ''' value, with the exceptions noted below.
        ''' </summary>
        Public ReadOnly Property VaegirsID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return "432345564227567632"
                    Case "WARBAND:  Native 1.134" : Return "432345564227567632"
                    Case "WARBAND:  1257 AD 0.95pre10" : Return "432345564227567632"
                    ' These three entries, and four further down, return an empty string instead
                    ' of an ID. For these labels an empty result is a deliberate table value, not
                    ' the Case Else fallback.
                    Case "WARBAND:  Brytenwalda 1.332" : Return ""
                    Case "WARBAND:  Brytenwalda 1.335" : Return ""
                    Case "WARBAND:  Brytenwalda 1.36" : Return ""
                    ' This entry is one higher in the last digit than the common value ("…633"
                    ' instead of "…632"). The same one-step offset for this label appears in the
                    ' Khergit Khanate and Nords IDs.
                    Case "WARBAND:  Custom Commander 1.326" : Return "432345564227567633"
                    Case "WARBAND:  Diplomacy 3.3.2" : Return "432345564227567632"
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return "432345564227567632"
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return "432345564227567632"
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return ""
                    Case "WF&S:  Native 1.143  (default)" : Return "432345564227567632"
                    Case "WF&S:  Native 1.138 - 1.139" : Return "432345564227567632"
                    ' The last label is one lower than the common value ("…631"), and this offset
                    ' is likewise mirrored in the other faction IDs.
                    Case "M&B:  Native 1.011  (default)" : Return "432345564227567631"
                    ' Only labels absent from every case above reach this branch and receive
                    ' frmMain.dummyString.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same table as VaegirsColorField: 5 for each listed label and 0 for any other, because
        ''' there is no Case Else.
        ''' </summary>
        Public ReadOnly Property KhergitKhanateColorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the Vaegirs table shifted up by one: each non-empty entry is one more than
        ''' VaegirsID for the same label. For example, the first label gives "…633" where Vaegirs
        ''' gives "…632", and the last label gives "…632" where Vaegirs gives "…631".
        ''' </summary>
        Public ReadOnly Property KhergitKhanateID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return "432345564227567633"
                    Case "WARBAND:  Native 1.134" : Return "432345564227567633"
                    Case "WARBAND:  1257 AD 0.95pre10" : Return "432345564227567633"
                    ' The labels that return empty here are the same ones that return empty in
                    ' VaegirsID and NordsID.
                    Case "WARBAND:  Brytenwalda 1.332" : Return ""
                    Case "WARBAND:  Brytenwalda 1.335" : Return ""
                    Case "WARBAND:  Brytenwalda 1.36" : Return ""
                    Case "WARBAND:  Custom Commander 1.326" : Return "432345564227567634"
                    Case "WARBAND:  Diplomacy 3.3.2" : Return "432345564227567633"
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return "432345564227567633"
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return "432345564227567633"
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return ""
                    Case "WF&S:  Native 1.143  (default)" : Return "432345564227567633"
                    Case "WF&S:  Native 1.138 - 1.139" : Return "432345564227567633"
                    Case "M&B:  Native 1.011  (default)" : Return "432345564227567632"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Again 5 for each listed label and 0 otherwise. These color field properties are separate
        ''' tables with identical values, so editing one label's number in one property leaves the
        ''' others unchanged.
        ''' </summary>
        Public ReadOnly Property NordsColorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' One above KhergitKhanateID and two above VaegirsID for every non-empty entry. For
        ''' example, the first label gives "…634" and the last label gives "…633".
        ''' </summary>
        Public ReadOnly Property NordsID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return "432345564227567634"
                    Case "WARBAND:  Native 1.134" : Return "432345564227567634"
                    Case "WARBAND:  1257 AD 0.95pre10" : Return "432345564227567634"
                    Case "WARBAND:  Brytenwalda 1.332" : Return ""
                    Case "WARBAND:  Brytenwalda 1.335" : Return ""
                    Case "WARBAND:  Brytenwalda 1.36" : Return ""
                    Case "WARBAND:  Custom Commander 1.326" : Return "432345564227567635"
                    Case "WARBAND:  Diplomacy 3.3.2" : Return "432345564227567634"
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return "432345564227567634"
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return "432345564227567634"
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return ""
                    Case "WF&S:  Native 1.143  (default)" : Return "432345564227567634"
                    Case "WF&S:  Native 1.138 - 1.139" : Return "432345564227567634"
                    ' The last label's offset carries through, one below the "…634" that the first
                    ' label gets.
                    Case "M&B:  Native 1.011  (default)" : Return "432345564227567633"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 5 for each listed label and the Integer default 0 for any label not listed,
        ''' matching the three color field properties above.
        ''' </summary>
        Public ReadOnly Property RhodoksColorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property
    End Structure
#End Region

End Class
End Namespace
