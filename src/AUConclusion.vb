''' <summary>
''' Public class with no members, so its instances carry no state or behavior.
''' </summary>
Public Class AUConclusion

End Class
