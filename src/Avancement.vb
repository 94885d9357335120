''' <summary>
''' Wraps a single Integer in a serializable class, so one instance can be shared and updated by
''' reference.
''' </summary>
<Serializable()>
Public Class Avancement
    Private _avancement As Integer

    Property avancement As Integer
        Get
            Return Me._avancement
        End Get
        Set(ByVal value As Integer)
            Me._avancement = value
        End Set
    End Property
End Class
