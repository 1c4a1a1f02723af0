using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    /// <summary>
    ///The CoClass CampaignItemClass.</summary>
    [ComImport()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("66F66F95-FC79-49B3-8B71-F80CFC73EAD0")]
    public class CampaignItemClass : ICampaignItem, CampaignItem
    {
        /// <summary>
        ///The ToXMLFile function.</summary>
        [DispId(1)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        ///The ToXMLString function.</summary>
        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        /// <summary>
        ///The GetXMLSchema function.</summary>
        [DispId(3)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        ///The FromXMLFile function.</summary>
        [DispId(4)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        ///The FromXMLString function.</summary>
        [DispId(5)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
