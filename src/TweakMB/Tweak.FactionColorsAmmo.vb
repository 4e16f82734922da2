' Supplies per-mod integer constants for faction-colour and ammunition tweaks, chosen by the text
' of frmMain.modType. Each read-only property runs a Select Case over the same seventeen mod
' labels and returns one value shared by every label: 29 or 2 for the faction-colour properties
' and 25 for each ammunition property. Any label not in the list falls through to Return Nothing,
' which in an Integer property yields 0. The properties keep no state and read frmMain.modType on
' every access, so their result follows whatever mod is selected at that moment. The _Ammo string
' fields sit beside these properties and are not read or written by the code shown.
Namespace TweakMB
Partial Public Class Tweak

#Region "Variables"
  #Region "Structs"
    Partial Structure _FactionColors
      ''' <summary>
      ''' Returns 29 for every listed mod label and 0 for any other, so callers get the same number
      ''' whichever supported mod is chosen. Adding a mod means adding its exact label here and in
      ''' every sibling property, or it will read as 0.
      ''' </summary>
      Public ReadOnly Property PlayerKingdomColor_PresentationsField() As Integer
        Get
          ' The label must match character for character, including the two spaces after the colon
          ' and before "(default)". For example, "WARBAND:  Diplomacy 3.3.2" gives 29, but
          ' "WARBAND: Diplomacy 3.3.2" with one space matches nothing and gives 0.
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 29
            Case "WARBAND:  Native 1.134" : Return 29
            Case "WARBAND:  1257 AD 0.95pre10" : Return 29
            Case "WARBAND:  Brytenwalda 1.332" : Return 29
            Case "WARBAND:  Brytenwalda 1.335" : Return 29
            Case "WARBAND:  Brytenwalda 1.36" : Return 29
            Case "WARBAND:  Custom Commander 1.326" : Return 29
            Case "WARBAND:  Diplomacy 3.3.2" : Return 29
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
            Case "WF&S:  Native 1.143  (default)" : Return 29
            Case "WF&S:  Native 1.138 - 1.139" : Return 29
            Case "M&B:  Native 1.011  (default)" : Return 29
          End Select
          ' Nothing converted to Integer is 0, so a 0 result is the only sign that frmMain.modType
          ' held a label not listed above.
          Return Nothing
        End Get
      End Property

      ''' <summary>
      ''' Uses the same label list as PlayerKingdomColor_PresentationsField but returns 2 for each
      ''' entry and 0 for unknown labels. Keep both lists in step so that a mod supported by one
      ''' property is supported by the other.
      ''' </summary>
      Public ReadOnly Property FactionColorStatementCountField() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 2
            Case "WARBAND:  Native 1.134" : Return 2
            Case "WARBAND:  1257 AD 0.95pre10" : Return 2
            Case "WARBAND:  Brytenwalda 1.332" : Return 2
            Case "WARBAND:  Brytenwalda 1.335" : Return 2
            Case "WARBAND:  Brytenwalda 1.36" : Return 2
            Case "WARBAND:  Custom Commander 1.326" : Return 2
            Case "WARBAND:  Diplomacy 3.3.2" : Return 2
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 2
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 2
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2
            Case "WF&S:  Native 1.143  (default)" : Return 2
            Case "WF&S:  Native 1.138 - 1.139" : Return 2
            Case "M&B:  Native 1.011  (default)" : Return 2
          End Select
          ' An unmatched label reaches this line and returns 0 as the Integer default.
          Return Nothing
        End Get
      End Property
    End Structure

    Partial Structure _Ammo
      ''' <summary>
      ''' Public string fields, one per ammunition item plus Cartridges, each starting as Nothing
      ''' until assigned. Several share a name stem with a ...Field property in this structure, such
      ''' as Arrows and ArrowsField, but no code shown links a string to its property.
      ''' </summary>
      Public ArenaArrows As String
      Public ArenaArrows2 As String
      Public Arrows As String
      Public BarbedArrows As String
      Public BodkinArrows As String
      Public Bolts As String
      Public Darts As String
      Public HeavyThrowingAxes As String
      Public Jarids As String
      Public Javelins As String
      Public KhergitArrows As String
      Public LightThrowingAxes As String
      Public PracticeArrows As String
      Public PracticeArrows2 As String
      Public PracticeBolts As String
      Public PracticeBolts2 As String
      Public PracticeDaggers As String
      Public PracticeDaggers2 As String
      Public PracticeJavelins As String
      Public SteelBolts As String
      Public ThrowingAxes As String
      Public ThrowingDaggers As String
      Public ThrowingKnives As String
      Public ThrowingSpears As String
      Public TutorialArrows As String
      Public TutorialBolts As String
      Public TutorialDaggers As String
      Public WarDarts As String
      ''' <summary>
      ''' Cartridges is the only field here with no matching ...Field property among those shown, so
      ''' nothing in this structure supplies a per-mod integer for it.
      ''' </summary>
      Public Cartridges As String

      ''' <summary>
      ''' Returns 25 for each of the seventeen listed labels and 0 for any other, read fresh from
      ''' frmMain.modType on each call.
      ''' </summary>
      Public ReadOnly Property ArenaArrowsField() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 25
            Case "WARBAND:  Native 1.134" : Return 25
            Case "WARBAND:  1257 AD 0.95pre10" : Return 25
            Case "WARBAND:  Brytenwalda 1.332" : Return 25
            Case "WARBAND:  Brytenwalda 1.335" : Return 25
            Case "WARBAND:  Brytenwalda 1.36" : Return 25
            Case "WARBAND:  Custom Commander 1.326" : Return 25
            Case "WARBAND:  Diplomacy 3.3.2" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
            Case "WF&S:  Native 1.143  (default)" : Return 25
            Case "WF&S:  Native 1.138 - 1.139" : Return 25
            Case "M&B:  Native 1.011  (default)" : Return 25
          End Select
          ' Reached only when no Case matched, which makes the property return 0 rather than 25.
          Return Nothing
        End Get
      End Property

      ''' <summary>
      ''' Same label list and value as ArenaArrowsField, giving 25 for a listed mod and 0 otherwise.
      ''' The two properties are separate, so changing one leaves the other as it is.
      ''' </summary>
      Public ReadOnly Property ArenaArrows2Field() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 25
            Case "WARBAND:  Native 1.134" : Return 25
            Case "WARBAND:  1257 AD 0.95pre10" : Return 25
            Case "WARBAND:  Brytenwalda 1.332" : Return 25
            Case "WARBAND:  Brytenwalda 1.335" : Return 25
            Case "WARBAND:  Brytenwalda 1.36" : Return 25
            Case "WARBAND:  Custom Commander 1.326" : Return 25
            Case "WARBAND:  Diplomacy 3.3.2" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
            Case "WF&S:  Native 1.143  (default)" : Return 25
            Case "WF&S:  Native 1.138 - 1.139" : Return 25
            Case "M&B:  Native 1.011  (default)" : Return 25
          End Select
          Return Nothing
        End Get
      End Property

      ''' <summary>
      ''' Returns 25 for a listed mod. For example, with modType set to "M&amp;B:  Native 1.011
      ''' (default)" this yields 25, and with an empty string it yields 0.
      ''' </summary>
      Public ReadOnly Property ArrowsField() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 25
            Case "WARBAND:  Native 1.134" : Return 25
            Case "WARBAND:  1257 AD 0.95pre10" : Return 25
            Case "WARBAND:  Brytenwalda 1.332" : Return 25
            Case "WARBAND:  Brytenwalda 1.335" : Return 25
            Case "WARBAND:  Brytenwalda 1.36" : Return 25
            Case "WARBAND:  Custom Commander 1.326" : Return 25
            Case "WARBAND:  Diplomacy 3.3.2" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
            Case "WF&S:  Native 1.143  (default)" : Return 25
            Case "WF&S:  Native 1.138 - 1.139" : Return 25
            Case "M&B:  Native 1.011  (default)" : Return 25
          End Select
          ' An unknown label ends here and gives 0.
          Return Nothing
        End Get
      End Property

      ''' <summary>
      ''' Returns 25 for each listed label and 0 for others. A new mod must be added here as a
      ''' separate Case, because no shared table feeds these properties.
      ''' </summary>
      Public ReadOnly Property BarbedArrowsField() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 25
            Case "WARBAND:  Native 1.134" : Return 25
            Case "WARBAND:  1257 AD 0.95pre10" : Return 25
            Case "WARBAND:  Brytenwalda 1.332" : Return 25
            Case "WARBAND:  Brytenwalda 1.335" : Return 25
            Case "WARBAND:  Brytenwalda 1.36" : Return 25
            Case "WARBAND:  Custom Commander 1.326" : Return 25
            Case "WARBAND:  Diplomacy 3.3.2" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
            Case "WF&S:  Native 1.143  (default)" : Return 25
            Case "WF&S:  Native 1.138 - 1.139" : Return 25
            Case "M&B:  Native 1.011  (default)" : Return 25
          End Select
          Return Nothing
        End Get
      End Property

      ''' <summary>
      ''' Returns 25 for every listed label and 0 for any label not present. It follows the same
      ''' pattern as the other ammunition properties.
      ''' </summary>
      Public ReadOnly Property BodkinArrowsField() As Integer
        Get
          Select Case frmMain.modType
            Case "WARBAND:  Native 1.143  (default)" : Return 25
            Case "WARBAND:  Native 1.134" : Return 25
            Case "WARBAND:  1257 AD 0.95pre10" : Return 25
            Case "WARBAND:  Brytenwalda 1.332" : Return 25
            Case "WARBAND:  Brytenwalda 1.335" : Return 25
            Case "WARBAND:  Brytenwalda 1.36" : Return 25
            Case "WARBAND:  Custom Commander 1.326" : Return 25
            Case "WARBAND:  Diplomacy 3.3.2" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
            Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
            Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
            Case "WF&S:  Native 1.143  (default)" : Return 25
            Case "WF&S:  Native 1.138 - 1.139" : Return 25
            Case "M&B:  Native 1.011  (default)" : Return 25
          End Select
          ' Nothing becomes 0 in this Integer property, so an unsupported mod reads as 0 rather
          ' than raising an error.
          Return Nothing
        End Get
      End Property
    End Structure
  #End Region

#End Region

End Class
End Namespace
