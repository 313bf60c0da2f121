/*
 * Labels a polygon's shape and vertex winding, with Unknown as zero in each.
 */
namespace Math3D
{
    #region "Enums"
    public enum PolygonType{
        Unknown = 0,
        Concave = 1,
        Convex = 2
    }
    public enum PolygonDirection{
        Unknown = 0,
        Clockwise = 1,
        CounterClockwise = 2
    }
    #endregion
}
