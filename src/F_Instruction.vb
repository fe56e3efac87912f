''' <summary>
''' Panel of F_Regiset that shows the registration steps the other panels offer.
''' </summary>
Public Class F_Instruction
End Class
