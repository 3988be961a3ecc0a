/*
 * Names three landed cost categories, numbered from zero, as they cross COM.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {

    [Guid("7875EBCD-23F5-44B4-B1B6-EE1902C2EF0C")]
    public enum LandedCostCostCategoryEnum {
        lccc_CustomsVAT = 0,
        lccc_ExciseCost = 1,
        lccc_CustomsDuty = 2,
    }

}
