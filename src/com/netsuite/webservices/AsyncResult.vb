' Serves as the abstract base, with no members, for results of asynchronous list and search jobs.
' One property or parameter typed AsyncResult can therefore hold any of the concrete result
' classes.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
''' <summary>
''' Each XmlInclude registers a subclass with XmlSerializer. Without it, reading an element whose
''' xsi:type names that subclass, or writing an instance of it, fails, because the serializer then
''' knows only the declared base type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncSearchResult)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncInitializeListResult)),  _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncAddListResult)),  _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpsertListResult)),  _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncDeleteListResult)),  _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncGetListResult)),  _
    System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpdateListResult)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
Public MustInherit Class AsyncResult
End Class
End Namespace
