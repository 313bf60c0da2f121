/*
 * Represents a plane as a point on it and a normal, giving point distances and ray hits for the
 * box faces.
 */
using System;

namespace Math3D
{
    public class Plane
    {
        private Point3d pt = new Point3d();
        private Vector3 vec = new Vector3();

        public Plane(Point3d pt, Vector3 vec)
        {
            this.pt = pt;
            this.vec = vec;
        }

        public Plane()
        {
        }

        public void Flip()
        {
            vec.X = vec.X * -1;
            vec.Y = vec.Y * -1;
            vec.Z = vec.Z * -1;
        }

        /// <summary>
        /// Returns |n·p − n·p0|, the distance scaled by the normal's length; with a unit normal
        /// (0,0,1) through (0,0,10), the point (0,0,9.5) gives 0.5.
        /// </summary>
        public double GetDistance(Point3d pt)
        {
            double l1 = vec.dotProduct(new Vector3(this.pt.X, this.pt.Y, this.pt.Z));
            double l2 = vec.dotProduct(new Vector3(pt.X, pt.Y, pt.Z)) - l1;
            return Math.Abs(l2);
        }

        /// <summary>
        /// Solves t = n·(p0 − o) / n·d on the normalized direction, so t is the hit's distance from
        /// the start. A ray within 0.0001 of parallel, or a hit at or behind the start (t ≤ 0),
        /// yields Point3d.Invalid().
        /// </summary>
        public Point3d GetIntersectPoint(Point3d ptRay, Vector3 vRay)
        {
            vRay = vRay.Normalized;

            //Compute t value for ray intersection with plane
            double d1 = vRay.dotProduct(vec);
            if (d1 >= -0.0001 && d1 < 0.0001)
                return Point3d.Invalid();

            Vector3 v2 = new Vector3(pt) - new Vector3(ptRay);
            double d2 = vec.dotProduct(v2);

            double t = d2 / d1;
            if (t <= 0)
                return Point3d.Invalid();

            Vector3 v11 = t * vRay;
            Point3d ret = new Point3d(ptRay.X + (float)v11.X, ptRay.Y + (float)v11.Y, ptRay.Z + (float)v11.Z);
            return ret;
        }
    }
}
