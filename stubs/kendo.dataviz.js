// Stands in for kendo.dataviz (Kendo UI charts), which cannot be had here. It answers only the calls the page's
// createCharts() makes: $(selector).kendoChart({ title: { text }, series: [{ type: 'pie' | 'bar', data, field,
// categoryField, colorField }], seriesClick }). It draws the data simply in HTML (a pie with a legend of numbers,
// or bars with their numbers) and calls seriesClick({ dataItem, category, value }) when a legend entry or a bar is
// clicked.
(function ($) {
    var colors = ['#1ba1e2', '#f09609', '#e51400', '#339933', '#8cbf26', '#a05000'];

    window.kendo = { dataviz: {} };

    $.fn.kendoChart = function (options) {
        var series = options.series[0];
        var pie = series.type == 'pie';
        var total = 0, max = 0;
        $.each(series.data, function (i, item) {
            total += item[series.field];
            max = Math.max(max, item[series.field]);
        });
        return this.each(function () {
            var chart = $(this).empty().css({ height: 'auto', textAlign: 'left' });
            if (options.title) {
                $('<h3 style="font-size: 18px;"></h3>').text(options.title.text).appendTo(chart);
            }
            var stops = [], angle = 0;
            $.each(series.data, function (i, item) {
                var value = item[series.field], category = item[series.categoryField];
                var color = item[series.colorField] || colors[i % colors.length];
                var row = $('<div class="k-chart-item" style="cursor: pointer; margin: 4px 0;"></div>').appendTo(chart);
                var swatch = $('<span style="display: inline-block; height: 14px; vertical-align: middle;"></span>').css('background', color);
                if (pie) {
                    stops.push(color + ' ' + angle + 'deg ' + (angle += 360 * value / (total || 1)) + 'deg');
                    row.append(swatch.css('width', 14), ' ', $('<span></span>').text(category + ': ' + value + ' (' + Math.round(100 * value / (total || 1)) + '%)'));
                } else {
                    row.append($('<div></div>').text(category),
                        swatch.css('width', Math.max(2, Math.round(200 * value / (max || 1)))), ' ', $('<span></span>').text(value));
                }
                row.click(function () {
                    if (options.seriesClick) {
                        options.seriesClick({ dataItem: item, category: category, value: value, series: series });
                    }
                });
            });
            if (pie) {
                $('<div style="width: 180px; height: 180px; border-radius: 50%; margin: 10px auto;"></div>')
                    .css('background', 'conic-gradient(' + stops.join(', ') + ')').insertAfter(chart.children('h3'));
            }
        });
    };
})(jQuery);
