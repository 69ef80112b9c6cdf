''' <summary>
''' Holds one shared Random field, which is Nothing until something assigns it.
''' </summary>
Class RandomHolder

    Private Shared randomGenerator As Random

End Class
