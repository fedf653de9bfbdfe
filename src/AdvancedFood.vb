''' <summary>
''' Holds the commodities and rice/beans switches. The layout is in the designer file.
''' </summary>
Public Class AdvancedFood

End Class
