''' <summary>
''' Declares a class named TotalScore that has no members or state.
''' </summary>
Class TotalScore

End Class
