using System;
using System.Collections;
using System.Reflection;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    /// <summary>
    ///The CoClass CampaignPartnersClass.</summary>
    [ComImport()]
    [DefaultMemberAttribute("Item")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("91155E58-DB6A-4817-ABA0-657B09C05471")]
    public class CampaignPartnersClass : ICampaignPartners, CampaignPartners, IEnumerable
    {
        /// <summary>
        ///The NewEnum.</summary>
        [DispId(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAsAttribute(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        ///The CampaignPartner item.</summary>
        [DispId(0)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        public virtual extern CampaignPartner Item([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        ///The Add function.</summary>
        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        public virtual extern CampaignPartner Add();

        /// <summary>
        ///The ToXMLFile function.</summary>
        [DispId(3)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        ///The ToXMLString function.</summary>
        [DispId(4)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        /// <summary>
        ///The GetXMLSchema function.</summary>
        [DispId(5)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        ///The Remove function.</summary>
        [DispId(6)]
        public virtual extern void Remove([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
}
