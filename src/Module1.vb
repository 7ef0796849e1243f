''' <summary>
''' Creates one skin engine that the whole program shares, then runs the message loop on an
''' AllControls window.
''' </summary>
Module Module1
    Public SkinPPObj As New SkinEngine()

    Sub Main()
        Application.Run(New AllControls())
    End Sub
End Module
