Imports TELBENEXData

Partial Public Class ChannelSubs

    ''' <summary>
    ''' Loads a model's wheel geometry and core coefficient into the shared state that PurgeLeakage
    ''' works on, as ChannelLeak does, so that the engine (AirXDLL.Calculate) can run the material
    ''' balance for any model.
    ''' </summary>
    Friend Shared Sub SetWheel(ByVal Data As TELBENEXModels.ModelData)
        Rim = Data.WHEELOD
        Hub = Data.WHEELID
        Core = Data.WHEELDEPTH
        Spacing = Data.SPACING
        Void = Data.VOIDFRACTION * 100
        RPM = Data.WHEELRPM
        B = Data.B1
        OD = Data.WHEELOD
        L = Data.SEALDIM
    End Sub

End Class
