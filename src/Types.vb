''' <summary>
''' Small types the forms declare fields and events with.
''' </summary>
Public Class MyState
End Class

Public Delegate Sub RecognizedPhraseEventHandler(ByVal Phrase As String)

Public Delegate Sub UnRecognizedPhraseEventHandler(ByVal Phrase As String)

''' <summary>
''' The Rovio window's picture timing (PicMode 0 = 500 ms, 1 = 1000 ms, 2 = 2000 ms); None stops
''' the picture loop.
''' </summary>
Public Enum PictureMode
    None = -1
End Enum
