''' <summary>
''' Joins this part's NCDLib pieces to the controller library of 002_Base: each class that both
''' parts declare inherits its Base twin, so a caller reaches this part's member where it has one
''' and Base's everywhere else.
''' </summary>
Partial Public Class NCDLib
    Inherits Global.Base.NCDLib

    Partial Public Shadows Class DeviceInitialization
        Inherits Global.Base.NCDLib.DeviceInitialization
    End Class

    Partial Public Shadows Class EEPROMIO
        Inherits Global.Base.NCDLib.EEPROMIO
    End Class

    Partial Public Shadows Class Fusion
        Inherits Global.Base.NCDLib.Fusion
    End Class

    Partial Public Shadows Class Math
        Inherits Global.Base.NCDLib.Math
    End Class

    Partial Public Shadows Class Safe
        Inherits Global.Base.NCDLib.Safe
    End Class

    Partial Public Shadows Class Enterprise
        Inherits Global.Base.NCDLib.Enterprise

        Partial Public Shadows Class Setup
            Inherits Global.Base.NCDLib.Enterprise.Setup

            Partial Public Shadows Class Change
                Inherits Global.Base.NCDLib.Enterprise.Setup.Change
            End Class
        End Class
    End Class

    Partial Public Shadows Class Wireless
        Inherits Global.Base.NCDLib.Wireless

        Partial Public Shadows Class S3B_API
            Inherits Global.Base.NCDLib.Wireless.S3B_API

            Partial Public Shadows Class Raw_900HPS3B_Data
                Inherits Global.Base.NCDLib.Wireless.S3B_API.Raw_900HPS3B_Data
            End Class

            Partial Public Shadows Class ResponseData
                Inherits Global.Base.NCDLib.Wireless.S3B_API.ResponseData
            End Class

            Partial Public Shadows Class SensorConfiguration
                Inherits Global.Base.NCDLib.Wireless.S3B_API.SensorConfiguration

                Partial Public Shadows Class ResponseData
                    Inherits Global.Base.NCDLib.Wireless.S3B_API.SensorConfiguration.ResponseData
                End Class
            End Class

            Partial Public Shadows Class SensorData
                Inherits Global.Base.NCDLib.Wireless.S3B_API.SensorData
            End Class
        End Class
    End Class

End Class
