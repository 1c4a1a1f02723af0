/*
 * Uses reflection to check the interop assembly's class-to-interface pairing. For each imported
 * class XClass, the test requires that X names it as CoClass, that X extends IX with the same
 * GUID, and that every public method XClass declares implements a method of IX with a matching
 * DispId.
 */
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using Xunit;

namespace SAPbobsCOM.Tests
{
    public class InteropJoinTests
    {
        [Fact]
        public void EveryComClass_IsTheCoClassOfItsInterface_AndImplementsItsDualInterface()
        {
            var assembly = typeof(CampaignClass).Assembly;
            var classes = assembly.GetTypes().Where(t => t.IsClass && t.IsImport).ToList();
            // Fixed count, so adding or removing an imported class makes this fail until the
            // number is updated.
            Assert.Equal(35, classes.Count);
            foreach (var cls in classes)
            {
                // Strips the "Class" suffix, so PM_SummaryDataClass yields PM_SummaryData. The
                // throwOnError argument makes a missing X or IX fail the test.
                var name = cls.Name.Substring(0, cls.Name.Length - "Class".Length);
                var coClass = assembly.GetType("SAPbobsCOM." + name, true);
                var dual = assembly.GetType("SAPbobsCOM.I" + name, true);
                Assert.Same(cls, coClass.GetCustomAttribute<CoClassAttribute>()?.CoClass);
                Assert.Contains(dual, coClass.GetInterfaces());
                Assert.Equal(dual.GUID, coClass.GUID);

                var map = cls.GetInterfaceMap(dual);
                foreach (var method in cls.GetMethods(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly))
                {
                    var k = System.Array.IndexOf(map.TargetMethods, method);
                    Assert.True(k >= 0, cls.Name + "." + method.Name + " implements nothing of " + dual.Name);
                    // A DispId mismatch would route late-bound calls to a different COM member
                    // than early-bound ones.
                    Assert.Equal(method.GetCustomAttribute<DispIdAttribute>().Value, map.InterfaceMethods[k].GetCustomAttribute<DispIdAttribute>().Value);
                }
            }
        }
    }
}
