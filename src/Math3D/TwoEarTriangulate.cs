using System;
using System.Collections.Generic;

namespace Math3D
{
    /// <summary>
    /// Splits a simple polygon in the XY plane into triangles by ear clipping.
    /// </summary>
    public class TwoEarTriangulate
    {
        /// <summary>
        /// Returns n-2 triangles for n points, concave polygons and either winding included. The
        /// caller's point array keeps its order; the triangles share its Point3d objects.
        /// </summary>
        public Triangle[] Triangulate(Polygon polygon)
        {
            // GetVertexType reads a convex vertex from a negative area, which holds for clockwise
            // points, so a counter-clockwise copy is reversed first.
            Point3d[] points = (Point3d[])polygon.GetPoints().Clone();
            if (Polygon.PolygonArea(points) > 0)
                Polygon.ReversePointDirection(points);

            List<Point3d> left = new List<Point3d>(points);
            List<Triangle> triangles = new List<Triangle>();
            Polygon rest = new Polygon(left.ToArray());
            while (left.Count > 3)
            {
                Point3d ear = null;
                foreach (Point3d vertex in left)
                {
                    if (IsEar(rest, vertex))
                    {
                        ear = vertex;
                        break;
                    }
                }
                if (ear == null)
                    throw new ArgumentException("The polygon is not simple.");

                triangles.Add(new Triangle(rest.GetPreviousPoint(ear), ear, rest.GetNextPoint(ear)));
                left.Remove(ear);
                rest.SetPoints(left.ToArray());
            }
            triangles.Add(new Triangle(left[0], left[1], left[2]));
            return triangles.ToArray();
        }

        /// <summary>
        /// A convex vertex whose triangle with its neighbours holds no other point, edges included.
        /// </summary>
        private bool IsEar(Polygon rest, Point3d vertex)
        {
            if (rest.GetVertexType(vertex) != PolygonType.Convex)
                return false;

            Point3d prev = rest.GetPreviousPoint(vertex);
            Point3d next = rest.GetNextPoint(vertex);
            foreach (Point3d pt in rest.GetPoints())
            {
                if (pt == prev || pt == vertex || pt == next)
                    continue;
                // Clockwise triangle: a point inside or on it gives no positive area with any edge.
                if (Polygon.PolygonArea(new Point3d[] { prev, vertex, pt }) <= 0 &&
                    Polygon.PolygonArea(new Point3d[] { vertex, next, pt }) <= 0 &&
                    Polygon.PolygonArea(new Point3d[] { next, prev, pt }) <= 0)
                    return false;
            }
            return true;
        }
    }
}
