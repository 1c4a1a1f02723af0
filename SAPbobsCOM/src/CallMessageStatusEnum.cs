/*
 * A two-member COM-visible enum with implicit numbering: cmsUnread is 0 and cmsRead is 1.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    
    
    /// <summary>
    ///The CallMessageStatusEnum enum.</summary>
    [GuidAttribute("9EDB5766-7E48-403A-ABF9-227F0DB36E61")]
    public enum CallMessageStatusEnum {
        
        cmsUnread,
        
        cmsRead,
    }
}
