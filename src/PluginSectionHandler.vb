' Builds a PluginCollection from a configuration section by creating each child node's named type
' and adding it as an IPlugin.
Imports System.Xml
Imports System.Configuration
Imports GoodAccounting

''' <summary>
''' 配置处理
''' </summary>
Public NotInheritable Class PluginSectionHandler
    Implements IConfigurationSectionHandler
    Public Function Create(ByVal parent As Object, ByVal configContext As Object, ByVal section As XmlNode) As Object Implements IConfigurationSectionHandler.Create


        Dim symx As New PluginCollection
        Dim xNode As XmlNode

        For Each xNode In section.ChildNodes

            ' A child is skipped if it lacks the attribute, its type cannot be found or created,
            ' or it is not an IPlugin, so the collection may be empty.
            Try
                Dim objx As Object
                objx = Activator.CreateInstance(Type.GetType(xNode.Attributes.Item(ResourceStrings.ect(2145806392)).Value))
                Dim plug As IPlugin
                plug = CType(objx, IPlugin)
                symx.Add(plug)
            Catch

            End Try

        Next


        '这就是返回的object，是个集合
        Return symx


    End Function

End Class
