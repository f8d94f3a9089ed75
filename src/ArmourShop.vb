''' <summary>
''' Declares an empty public class whose instances hold no state or behaviour.
''' </summary>
Public Class ArmourShop

End Class
