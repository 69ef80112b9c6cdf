''' <summary>
''' Keeps three private dimensions, an is-set flag, an area and a volume.
''' </summary>
Class MeasurementBlock
    Private m_Width As Double
    Private m_Height As Double
    Private m_Depth As Double
    Private m_IsSet As Boolean
    Private m_Area As Double
    Private m_Volume As Double
End Class
