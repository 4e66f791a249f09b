''' <summary>
''' Declares a class with no members, so it holds no state and performs no work.
''' </summary>
Class Main01


End Class
