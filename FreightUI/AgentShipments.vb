''' <summary>
''' Declares the public AgentShipments class, whose declaration here adds no members or behavior.
''' </summary>
Public Class AgentShipments

End Class
