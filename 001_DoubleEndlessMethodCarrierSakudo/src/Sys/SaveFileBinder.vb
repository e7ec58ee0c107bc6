Imports System
Imports System.Data
Imports System.Runtime.Serialization
Namespace Sys
    ''' <summary>
    ''' 保存ファイル (計算ファイル .cal、支柱の .calk) を BinaryFormatter で読むときに、保存する側が書く型だけを通す。
    ''' </summary>
    ''' <remarks>
    ''' 通すのは DataSet と DataTable (型付きのものも) と、独自の逆シリアル化 (ISerializable、IObjectReference、
    ''' IDeserializationCallback) を持たない Serializable の型 (列挙型を含む)。ほかの型は SerializationException で読込みを止める。
    ''' </remarks>
    Public Class SaveFileBinder
        Inherits SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim typ As Type = Type.GetType(typeName & ", " & assemblyName, False)
            If typ IsNot Nothing Then
                If GetType(DataSet).IsAssignableFrom(typ) OrElse GetType(DataTable).IsAssignableFrom(typ) Then
                    Return typ
                End If
                If typ.IsSerializable AndAlso Not GetType(ISerializable).IsAssignableFrom(typ) AndAlso Not GetType(IObjectReference).IsAssignableFrom(typ) AndAlso Not GetType(IDeserializationCallback).IsAssignableFrom(typ) Then
                    Return typ
                End If
            End If
            Throw New SerializationException("保存ファイルにない型です: " & typeName)
        End Function

    End Class
End Namespace
