/*
 * Runs a console demo in three parts. Two boxes, the upper one turned 45 degrees about the z axis
 * around (1, 1), are tested for overlap and for their overlap along +z. An L-shaped concave
 * polygon is split into triangles that are printed point by point. A formula and a condition are
 * evaluated with every $...$ variable answered by a handler.
 */
using System;
using System.Collections;
using Math3D;

namespace Math3D.Example
{
    /// <summary>
    /// Shows the library at work: two boxes, one of them turned, a concave polygon and a formula.
    /// </summary>
    class Program
    {
        static void Main()
        {
            BoundingBox lower = new BoundingBox(0, 0, 0, 2, 2, 2);
            BoundingBox upper = new BoundingBox(0.5f, 0.5f, 1.5f, 1, 1, 1);
            transformation turn = new transformation();
            turn.zRot[0] = 45;
            turn.xAxis[0] = 1;
            turn.yAxis[0] = 1;
            upper.Rotate(turn);
            Console.WriteLine("boxes intersect: " + upper.IsIntersecting(lower));
            Console.WriteLine("intersection distance: " + upper.GetIntersectionDistance(lower, new Vector3(0, 0, 1)));

            Point3d[] shape = {
                new Point3d(0, 0, 0), new Point3d(2, 0, 0), new Point3d(2, 1, 0),
                new Point3d(1, 1, 0), new Point3d(1, 2, 0), new Point3d(0, 2, 0) };
            foreach (Triangle triangle in new Polygon(shape).GetTriangles())
            {
                Point3d[] pts = triangle.GetPoints();
                Console.WriteLine("triangle: " + new Vector3(pts[0]).ToString("0.#") + " "
                    + new Vector3(pts[1]).ToString("0.#") + " " + new Vector3(pts[2]).ToString("0.#"));
            }

            FormParser parser = new FormParser();
            // The handler returns "4" for any variable, so the lines below print 2*4+3*4 = 20 and
            // 16 > 15, True.
            parser.solveVariable += delegate(object sender, SolveVariableEventArgs args) { return "4"; };
            Console.WriteLine("2*$side$+3*$side$ = " + parser.ParseFormula("2*$side$+3*$side$", new ArrayList()));
            Console.WriteLine("$side$*$side$ > 15: " + parser.ParseCondition("$side$*$side$ > 15", new ArrayList()));
        }
    }
}
