' Data holder with two bytes and thirty shorts, Values indexed 0–29.
Imports System.Web

Public Class SceneData
        Public Central As Byte
        Public Index As Byte
        Public Values(29) As Short
    End Class
