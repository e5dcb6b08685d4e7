Namespace Xenocode.Client.Attributes.AssemblyAttributes
    ''' <summary>
    ''' Marker attribute with no members; Friend keeps it inside this assembly.
    ''' </summary>
    Friend Class ProcessedByXenocode
        Inherits System.Attribute
    End Class
End Namespace
