' Stand-in for the tracking SDK's tracked objects (TCAdmin.GeoTracking.SDK.Objects.Asset): a named
' asset and its last reported position (latitude and longitude in degrees) and time, kept in the
' object store. The devices that report positions are outside programs: nothing here reports one.
Imports System.Globalization

Namespace TCAdmin.GeoTracking.SDK.Objects
    Public Class Asset
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Latitude As Double
            Get
                Return Double.Parse(If(GetValue("Latitude"), "0"), CultureInfo.InvariantCulture)
            End Get
            Set(value As Double)
                SetValue("Latitude", value)
            End Set
        End Property

        Public Property Longitude As Double
            Get
                Return Double.Parse(If(GetValue("Longitude"), "0"), CultureInfo.InvariantCulture)
            End Get
            Set(value As Double)
                SetValue("Longitude", value)
            End Set
        End Property

        ''' <summary>When the position was reported (universal time).</summary>
        Public Property LastUpdate As Date
            Get
                Return GetDate("LastUpdate")
            End Get
            Set(value As Date)
                SetValue("LastUpdate", value)
            End Set
        End Property
    End Class
End Namespace
