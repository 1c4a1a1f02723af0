using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    /// <summary>
    ///The CoClass CampaignParamsClass.</summary>
    [ComImport()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("E04751E5-F944-4A94-B580-320744878FDA")]
    public class CampaignParamsClass : ICampaignParams, CampaignParams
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
