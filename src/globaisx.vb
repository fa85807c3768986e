' Holds the session key under which both message pages read the highlights data.
Public Module globaisx
    Public Const SESSION_KEYDestaques As String = "kjfgahsdgfsajdkfxxxxxDestaques"
End Module
