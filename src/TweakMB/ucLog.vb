' Declares ucLog in TweakMB, adding no members or handlers.
Imports Microsoft.VisualBasic

Namespace TweakMB

Public Class ucLog

End Class

End Namespace
