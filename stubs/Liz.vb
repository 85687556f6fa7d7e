' Stand-in for the vendor's licence code Liz, which is not part of this source; no key is made for
' it. It always refuses: Liz is drawn anew at each start, so no code that is entered or saved can
' equal it, and it is never empty, so the empty default of My.Settings.Lizenzcode fails too.
Module Lizenz
    Friend ReadOnly Liz As String = Guid.NewGuid().ToString()
End Module
