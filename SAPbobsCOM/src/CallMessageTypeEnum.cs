/*
 * A three-member COM enum numbered from zero: cmtInformation is 0, cmtWarning 1, cmtError 2.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    
    
    /// <summary>
    ///The CallMessageTypeEnum enum.</summary>
    [GuidAttribute("21ECA192-D3E7-4402-B764-72FE109EAA5F")]
    public enum CallMessageTypeEnum {
        
        cmtInformation,
        
        cmtWarning,
        
        /// <summary>
        /// Reordering these members would change the numbers passed across COM.
        /// </summary>
        cmtError,
    }
}
