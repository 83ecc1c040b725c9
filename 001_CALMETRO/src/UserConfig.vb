''' <summary>
''' Holds user settings as plain properties that store and return values unchanged, with no
''' validation. The version and path strings start as String.Empty, the day counts as 0 and the
''' first-start flag as False.
''' </summary>
Public Class UserConfig
  Private _configVersion As String = String.Empty
  Private _dataPath As String = String.Empty
  Private _defaultOutputPath As String = String.Empty
  ''' <summary>
  ''' Both day counts accept any Integer, including zero or negative values, since the setters do no
  ''' range checking.
  ''' </summary>
  Private _informationDisplayDays As Integer
  Private _informationHighlightDays As Integer
  ''' <summary>
  ''' Unlike the path fields, these three strings have no initializer, so they read as Nothing until
  ''' assigned; callers that concatenate them or call methods on them must allow for that.
  ''' </summary>
  Private _organization As String
  Private _representative As String
  Private _proxyText As String
  Private _firstStartFlag As Boolean

  Public Property ConfigVersion() As String
    Get
      Return _configVersion
    End Get
    Set(ByVal value As String)
      _configVersion = value
    End Set
  End Property

  Public Property DataPath() As String
    Get
      Return _dataPath
    End Get
    Set(ByVal value As String)
      _dataPath = value
    End Set
  End Property

  Public Property DefaultOutputPath() As String
    Get
      Return _defaultOutputPath
    End Get
    Set(ByVal value As String)
      _defaultOutputPath = value
    End Set
  End Property

  Public Property InformationDisplayDays() As Integer
    Get
      Return _informationDisplayDays
    End Get
    Set(ByVal value As Integer)
      _informationDisplayDays = value
    End Set
  End Property

  Public Property InformationHighlightDays() As Integer
    Get
      Return _informationHighlightDays
    End Get
    Set(ByVal value As Integer)
      _informationHighlightDays = value
    End Set
  End Property

  Public Property Organization() As String
    Get
      Return _organization
    End Get
    Set(ByVal value As String)
      _organization = value
    End Set
  End Property

  Public Property Representative() As String
    Get
      Return _representative
    End Get
    Set(ByVal value As String)
      _representative = value
    End Set
  End Property


  Public Property ProxyText() As String
    Get
      Return _proxyText
    End Get
    Set(ByVal value As String)
      _proxyText = value
    End Set
  End Property

  ''' <summary>
  ''' Starts False until a caller sets it.
  ''' </summary>
  Public Property FirstStartFlag() As Boolean
    Get
      Return _firstStartFlag
    End Get
    Set(ByVal value As Boolean)
      _firstStartFlag = value
    End Set
  End Property

End Class
