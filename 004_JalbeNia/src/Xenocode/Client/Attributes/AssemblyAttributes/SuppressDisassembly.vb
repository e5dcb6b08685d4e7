Namespace Xenocode.Client.Attributes.AssemblyAttributes
    ''' <summary>
    ''' Empty attribute type; Friend access limits its use to this assembly.
    ''' </summary>
    Friend Class SuppressDisassembly
        Inherits System.Attribute
    End Class
End Namespace
