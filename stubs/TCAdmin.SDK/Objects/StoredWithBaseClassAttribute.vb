' Part of the object store stand-in (see ObjectBase): a class marked with this attribute is another
' view of the objects of its base class, kept in the same file (ObjectBase.StoredType).
Namespace TCAdmin.SDK.Objects
    <AttributeUsage(AttributeTargets.Class, Inherited:=False)>
    Public NotInheritable Class StoredWithBaseClassAttribute
        Inherits Attribute
    End Class
End Namespace
