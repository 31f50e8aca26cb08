''' <summary>
''' Named value sets for playback state, media kind, seek unit, video renderer, image pixel format
''' and product variant.
''' </summary>
Public Enum PlayerState
    ''' <summary>
    ''' As the zero value, None is what an unassigned PlayerState holds.
    ''' </summary>
    None
    Playing
    Paused
    Stopped
End Enum

Public Enum FileMediaType
    AudioVideo
    VideoOnly
    AudioOnly
    Image
End Enum

Public Enum SeekType
    ByFrames
    BySeconds
End Enum

Public Enum Renderer
    Evr
    Vmr9
    DefaultRenderer
End Enum

Public Enum ImagePixelFormat
    RGB24
    RGB32
End Enum

Public Enum ProductName
    DSMediaPlayer
    MyScreenRecorderPro
    MyScreenRecorder
    SecurityMonitorPro
End Enum
