''' <summary>
''' Holds shared references to one Form1 and one Form2 instance.
''' </summary>
Module Module1
    Friend F1 As Form1
    Friend YAZ As Form2
End Module
