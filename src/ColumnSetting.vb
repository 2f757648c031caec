''' <summary>
''' Holds one column's name, width, bound data property name, display position and fill weight as
''' plain get/set properties. Nothing is validated, so negative widths, duplicate display indexes or
''' Nothing names are stored exactly as given. The Serializable attribute lets .NET runtime
''' serialization copy all five private fields, so renaming or retyping a field changes the
''' serialized form.
''' </summary>
<Serializable()> _
Public Class ColumnSetting

    Private mvarName As String
    Private mvarWidth As Integer
    Private mvarDataPropertyName As String
    Private mvarDisplayIndex As Integer
    ''' <summary>
    ''' Declared as Integer, so a fractional weight cannot be kept here.
    ''' </summary>
    Private mvarFillWeight As Integer

    Public Property FillWeight() As Integer
        Get

            Return mvarFillWeight
        End Get
        Set(ByVal Value As Integer)
            mvarFillWeight = Value
        End Set
    End Property

    Public Property DisplayIndex() As Integer
        Get

            Return mvarDisplayIndex
        End Get
        Set(ByVal Value As Integer)
            mvarDisplayIndex = Value
        End Set
    End Property

    Public Property DataPropertyName() As String
        Get

            Return mvarDataPropertyName
        End Get
        Set(ByVal Value As String)
            mvarDataPropertyName = Value
        End Set
    End Property

    Public Property Name() As String
        Get

            Return mvarName
        End Get
        Set(ByVal Value As String)
            mvarName = Value
        End Set
    End Property

    Public Property Width() As Integer
        Get

            Return mvarWidth
        End Get
        Set(ByVal Value As Integer)
            mvarWidth = Value
        End Set
    End Property


End Class
