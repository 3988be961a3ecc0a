/*
 * Three tax calculation system choices numbered 0 to 2; COM sees only the integer, so renumbering
 * changes meaning.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("A95F4B31-8660-48E2-A1DA-85E1A6DEA105")]
    public enum TaxCalcSysEnum
    {
        PreconfiguredFormulaWithJurisdictionSupport = 0,
        UserDefinedFormula = 1,
        PreconfiguredFormula = 2
    }
}
