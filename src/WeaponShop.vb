' Declares the WeaponShop class with no fields, methods or event handlers here.
Option Explicit On
Option Strict On

Public Class WeaponShop

End Class
